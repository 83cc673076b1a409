''' <summary>
''' A form that lists scenarios in a grid and lets the caller pick or manage one. Setting
''' CodEscenario reloads the list and changes the form: zero shows every scenario, a negative code
''' hides that scenario for selection, and a positive code hides it, shows the delete button and
''' relabels accept as close. Callers set CodEscenario first, then read RowEscenario or
''' NumRowEscenario; the accept button writes the bound table back.
''' </summary>
Public Class SeleccionarEscenario

    Private mCodEscenario As Integer
    Private m_RowEscenario As Long

    Private Sub dgEscenario_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgEscenario.RowEnter
        ' Updated on every row entry, so it tracks the grid's current row index.
        m_RowEscenario = e.RowIndex

    End Sub

    Public Property CodEscenario() As Integer
        Get
            Return mCodEscenario
        End Get
        Set(ByVal Value As Integer)
            mCodEscenario = Value

            ' Unbind the grid before replacing the binding source's data.
            dgEscenario.DataSource = Nothing
            EscenarioBindingSource.DataSource = Main.AqtData.DameListaEscenarios

            Select Case mCodEscenario
                Case 0
                    btnAceptar.Text = "&Aceptar"
                    btnEliminar.Visible = False
                    dgEscenario.DataSource = EscenarioBindingSource
                Case Is < 0
                    btnAceptar.Text = "&Aceptar"
                    btnEliminar.Visible = False
                    ' The sign is flipped, so a code of -5 yields the filter "CodEscenario<>5".
                    DirectCast(EscenarioBindingSource.DataSource, AQTDataSet.EscenarioDataTable).DefaultView.RowFilter = "CodEscenario<>" & (-1 * mCodEscenario)
                    dgEscenario.DataSource = DirectCast(EscenarioBindingSource.DataSource, AQTDataSet.EscenarioDataTable).DefaultView
                Case Is > 0
                    btnAceptar.Text = "&Cerrar"
                    btnEliminar.Visible = True
                    DirectCast(EscenarioBindingSource.DataSource, AQTDataSet.EscenarioDataTable).DefaultView.RowFilter = "CodEscenario<>" & mCodEscenario
                    dgEscenario.DataSource = DirectCast(EscenarioBindingSource.DataSource, AQTDataSet.EscenarioDataTable).DefaultView
            End Select
        End Set
    End Property

    Public ReadOnly Property NumRowEscenario() As Long
        Get
            Return m_RowEscenario
        End Get
    End Property

    Public ReadOnly Property RowEscenario() As AQTDataSet.EscenarioRow
        Get
            If (dgEscenario.CurrentRow Is Nothing) Then
                RowEscenario = Nothing
            Else
                ' Late-bound: the bound item is taken as a row view whose underlying row is
                ' returned.
                RowEscenario = dgEscenario.CurrentRow.DataBoundItem.row
            End If
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        ' The whole table, including edits made in the grid, is handed back for saving.
        Main.AqtData.UpdateListaEscenarios(EscenarioBindingSource.DataSource)

    End Sub
End Class
