' Lets the user browse, edit, add and delete the scenario's modulation curves in the dwCurva grid,
' which is bound through GridBindingSource to the table mc from Main.AqtData. Setting NumCurva
' loads mc and finds the given curve's position, which dwCurva_DataBindingComplete then selects;
' the other handlers read mc, so NumCurva must be set first. Deletions pass SePuedeBorrarCurva in
' UserDeletingRow or later in GuardarCurvas, which the OK, assign and new paths call before
' writing mc back. Selecting a row redraws its chart.
Option Explicit On

Imports System.Linq
Imports System.Data
Public Class CurvasModulacion

    Dim mc As AQTDataSet.MC_curvasModulacionDataTable
    Dim m_NumCurva As Integer
    ''' <summary>
    ''' Grid position to select and scroll to after each rebind; set by NumCurva, btnNuevo, row
    ''' clicks and deletions.
    ''' </summary>
    Dim m_index As Integer
    ''' <summary>
    ''' Table row held from UserDeletingRow until UserDeletedRow.
    ''' </summary>
    Dim m_FilaBorrada As DataRow
    Dim m_CurvasBorradas As New ArrayList

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Commits a cell still being edited into mc, so GuardarCurvas saves it too.
        Me.GridBindingSource.EndEdit()
        GuardarCurvas()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Saves, then hands back the selected row's id through NumCurva with DialogResult Yes, which
    ''' lets the caller tell assigning apart from plain OK.
    ''' </summary>
    Private Sub btnAsignarCurva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarCurva.Click
        GuardarCurvas()
        m_NumCurva = CType(mc.Rows.Item(dwCurva.CurrentRow.Index).Item("id"), Integer)
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Public Property NumCurva() As Integer
        Get
            Return m_NumCurva
        End Get
        Set(ByVal Value As Integer)

            m_NumCurva = Value

            ' Only this setter loads mc when the form opens.
            mc = Main.AqtData.DameCurvasEscenario()

            ' If no row has the id, m_index keeps its previous value, 0 the first time. Example:
            ' NumCurva = 5 with id 5 in the third row gives m_index 2.
            For i = 0 To mc.Rows.Count - 1
                If mc.Rows.Item(i).Item("id") = m_NumCurva Then
                    m_index = i
                    Exit For
                End If
            Next
            ' Rebinding raises DataBindingComplete, which selects row m_index.
            Me.GridBindingSource.DataSource = mc

        End Set
    End Property

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click

        ' GetChanges returns Nothing when mc has no pending changes, so the prompt only appears if
        ' something is unsaved.
        If mc.GetChanges(DataRowState.Added Or DataRowState.Deleted Or DataRowState.Modified) IsNot Nothing Then

            If MsgBox(My.Resources.mgbAceptarCambiosCurvasModulacion, MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            Else
                Me.GridBindingSource.EndEdit()
                GuardarCurvas()
            End If
        End If

        ' After a new curve is added, mc is reloaded so the grid shows it.
        If CurvasModulacionAdd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            mc = Main.AqtData.DameCurvasEscenario()
            Me.GridBindingSource.DataSource = mc
            ' The id must be read before Dispose releases the add form.
            m_NumCurva = CType(CurvasModulacionAdd.MCcurvasModulacionBindingSource.Current.item("id"), Int32)
            CurvasModulacionAdd.Dispose()

            For i = 0 To dwCurva.Rows.Count - 1
                If mc.Rows.Item(i).Item("id") = m_NumCurva Then
                    m_index = i
                    Exit For
                End If
            Next

            For i = 0 To dwCurva.Rows.Count - 1
                dwCurva.Rows(i).Selected = False
            Next
            dwCurva.CurrentCell = dwCurva.Item(0, m_index)
            dwCurva.Rows(m_index).Selected = True
            dwCurva.FirstDisplayedScrollingRowIndex = m_index
        End If
    End Sub

    ''' <summary>
    ''' Runs after each change of DataSource, clearing any selection and making row m_index current
    ''' and the first one shown.
    ''' </summary>
    Private Sub dwCurva_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dwCurva.DataBindingComplete
        'cambiar m_index
        For i = 0 To dwCurva.Rows.Count - 1
            dwCurva.Rows(i).Selected = False
        Next
        dwCurva.CurrentCell = dwCurva.Item(0, m_index)
        dwCurva.Rows(m_index).Selected = True
        dwCurva.FirstDisplayedScrollingRowIndex = m_index

    End Sub

    Private Sub dwCurva_UserDeletedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwCurva.UserDeletedRow

        ' The row kept by UserDeletingRow: grid positions skip the deleted rows that mc still holds.
        ' If the grid's own removal has already deleted it, Delete does nothing.
        m_FilaBorrada.Delete()

    End Sub

    Private Sub dwCurva_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwCurva.CellContentClick

        'cambiar m_index
        For i = 0 To dwCurva.Rows.Count - 1
            dwCurva.Rows(i).Selected = False
        Next
        m_index = e.RowIndex
        dwCurva.CurrentCell = dwCurva.Item(0, m_index)
        dwCurva.Rows(m_index).Selected = True
        dwCurva.FirstDisplayedScrollingRowIndex = m_index

    End Sub

    Private Sub dwCurva_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dwCurva.UserDeletingRow

        Dim idCurva As Integer = (CType(sender, DataGridView)).CurrentRow.DataBoundItem("id")

        ' A cancelled deletion leaves both the grid and mc untouched.
        If Not SePuedeBorrarCurva(idCurva) Then
            e.Cancel = True
            Exit Sub
        End If

        ' UserDeletedRow runs after this and deletes this table row.
        m_index = e.Row.Index
        m_FilaBorrada = CType(e.Row.DataBoundItem, DataRowView).Row

    End Sub

    ''' <summary>
    ''' The rules for deleting a curve: id 1 is the unit curve and is never deleted; a curve in use is
    ''' deleted only if the user confirms, and is then unassigned at once and listed in CurvasBorradas.
    ''' </summary>
    Private Function SePuedeBorrarCurva(ByVal idCurva As Integer) As Boolean

        If idCurva = 1 Then 'es la curva unitaria
            MsgBox(My.Resources.msgCurvaUnidad, MsgBoxStyle.Critical)
            Return False
        End If

        ' Unassigning happens at once in Main.AqtData, before mc is saved, so Cancel_Button does
        ' not undo it.
        If Main.AqtData.CalidadEstaUsadaLaCurvaTemporal(idCurva) Then
            If MsgBox(My.Resources.msgCurvaUsada, MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                m_CurvasBorradas.Add(idCurva)
                Main.AqtData.CalidadDesAsignarCurvaTemporal(idCurva)
            Else
                Return False
            End If
        End If
        Return True

    End Function

    ''' <summary>
    ''' Saves mc. Rows the grid removed without UserDeletingRow (Mono's Delete key) meet the delete
    ''' rules here, and those that may not go are put back; the others are no longer in use.
    ''' </summary>
    Private Sub GuardarCurvas()
        ' Select returns an array, so RejectChanges inside the loop does not disturb the
        ' iteration. A deleted row only keeps its Original version, which is why the id is read
        ' from that version.
        For Each Fila As DataRow In mc.Select("", "", DataViewRowState.Deleted)
            ' RejectChanges restores the row, so the update does not delete it.
            If Not SePuedeBorrarCurva(Fila("id", DataRowVersion.Original)) Then Fila.RejectChanges()
        Next
        ' Every save of mc goes through here.
        Main.AqtData.UpdateCurvaModulacion(mc)
    End Sub

    Private Sub GridSelectChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dwCurva.SelectionChanged
        ' With no current row, CurrentRow is Nothing; that exception, like any from the chart
        ' call, is caught and ignored.
        Try
            If Not dwCurva.CurrentRow.DataBoundItem Is Nothing Then
                GraficosCalidadConducciones(Curva, dwCurva.CurrentRow.DataBoundItem.row)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ids of curves in use that the user agreed to delete and that were unassigned; callers read
    ''' it after the dialog closes.
    ''' </summary>
    Public ReadOnly Property CurvasBorradas() As System.Collections.ArrayList
        Get
            Return m_CurvasBorradas
        End Get

    End Property


    Private Sub CurvasModulacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing on each Load limits the list to the current showing of the dialog.
        m_CurvasBorradas.Clear()

    End Sub
End Class
