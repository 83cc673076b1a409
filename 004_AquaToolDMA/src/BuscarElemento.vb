''' <summary>
''' A dialog that lets the user pick an element from a caller-supplied table by filtering on part of
''' its name and on an element type, then hands back the chosen element's code through CodElem. The
''' caller assigns Elementos and TiposElem before showing the form. Each search rebinds the grid to
''' the table's DefaultView and rebuilds its RowFilter from both inputs. Accepting reads the code
''' from the current grid row. Renumerar switches the form to a mode where the grid is editable and
''' a double-click does not close it.
''' </summary>
Public Class BuscarElemento

    Dim m_Elem As AQTDataSet.TAuxEscElemDataTable

    Dim mTipos As AQTDataSet.TAuxElemTipoDataTable


    ''' <summary>
    ''' Code of the accepted element, left at 0 when nothing could be read.
    ''' </summary>
    Dim m_Cod As Long

    Public Property Elementos() As AQTDataSet.TAuxEscElemDataTable
        Get
            Return m_Elem
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
            m_Elem = value

            Me.TAuxEscElemBindingSource.DataSource = m_Elem
            ' The code columns are hidden whenever the source is set, here and again after each
            ' search.
            Me.CodElementoDataGridViewTextBoxColumn.Visible = False
            Me.CodEscenario.Visible = False
        End Set
    End Property

    Public Property TiposElem() As AQTDataSet.TAuxElemTipoDataTable
        Get
            Return mTipos
        End Get
        Set(ByVal value As AQTDataSet.TAuxElemTipoDataTable)
            mTipos = value
            Me.TAuxElemTipoBindingSource.DataSource = mTipos


        End Set
    End Property

    Private Sub BuscarElemento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        ' Bound to the DefaultView before its filter is set, the grid shows the filter.
        Me.TAuxEscElemBindingSource.DataSource = Me.m_Elem.DefaultView

        ' The filter is chosen from which inputs are set: for example, typing O'B* with type 3
        ' selected gives NomElem like '*O''B[*]*' and CodTipoElem=3.
        If Me.txtBuscar.Text <> "" Then

            ' Single quotes are doubled and wildcard or bracket characters are enclosed in brackets
            ' so the typed text does not break the filter expression; the asterisks make it a match
            ' anywhere in the name.
            Me.m_Elem.DefaultView.RowFilter = "NomElem like '*" + EscaparLike(Me.txtBuscar.Text.Replace("'", "''")) + "*'"

            If Me.cmbTipoElemento.SelectedValue IsNot Nothing Then
                Me.m_Elem.DefaultView.RowFilter = Me.m_Elem.DefaultView.RowFilter + " and CodTipoElem=" & Me.cmbTipoElemento.SelectedValue
            End If

        Else
            If Me.cmbTipoElemento.SelectedValue IsNot Nothing Then
                Me.m_Elem.DefaultView.RowFilter = "CodTipoElem=" & Me.cmbTipoElemento.SelectedValue
            Else
                ' An empty filter shows every row again.
                Me.m_Elem.DefaultView.RowFilter = ""
            End If
        End If

        Me.CodElementoDataGridViewTextBoxColumn.Visible = False
        Me.CodEscenario.Visible = False

    End Sub

    ''' <summary>
    ''' Wraps each *, %, [ or ] in brackets so LIKE matches it literally, for example 50% becomes
    ''' 50[%]; quotes are doubled before this is called.
    ''' </summary>
    Private Function EscaparLike(ByVal texto As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In texto
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    Public ReadOnly Property CodElem() As Long
        Get
            Return m_Cod
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' The row is found through the binding source's position; any failure, such as an
            ' empty grid, leaves 0 for the caller.
            Me.m_Cod = Me.dwElem.Rows(Me.TAuxEscElemBindingSource.Position).Cells("CodElementoDataGridViewTextBoxColumn").Value
        Catch ex As Exception
            m_Cod = 0
        End Try
    End Sub

    Dim mRenumerar As Boolean
    Private Sub dwElem_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwElem.CellDoubleClick
        ' In renumber mode a double-click starts editing, so it does not close the dialog;
        ' otherwise it returns OK and stores the code as Aceptar does.
        If Not (mRenumerar) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            btnAceptar_Click(sender, e)
        End If
    End Sub

    Public Property Renumerar() As Boolean
        Get
            Return Me.mRenumerar
        End Get
        Set(ByVal value As Boolean)
            mRenumerar = value
            ' Renumber mode shows the NumUser column and allows editing by keystroke or F2; search
            ' mode allows edits only from code.
            If mRenumerar Then
                Me.Text = "Renumerar elementos"
                Me.NumUser.Visible = True
                Me.dwElem.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            Else
                Me.Text = "Buscar Elemento..."
                Me.NumUser.Visible = False
                Me.dwElem.EditMode = DataGridViewEditMode.EditProgrammatically
            End If

        End Set
    End Property
End Class
