Imports System.IO

''' <summary>
''' Lista de herramientas externas del menú Herramientas, guardada en la configuración del usuario
''' como el XML de un HerramientasDataSet.
''' </summary>
Public Class HerramientasExternas

    ''' <summary>
    ''' The list is rebuilt each time the dialog becomes visible, so edits from a cancelled earlier
    ''' showing are discarded.
    ''' </summary>
    Private Sub HerramientasExternas_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            'las casillas de una herramienta nueva empiezan sin marcar
            For Each Columna As DataColumn In HerramientasDataSet1.Herramientas.Columns
                If Columna.DataType Is GetType(Boolean) Then Columna.DefaultValue = False
            Next
            ' Clearing first keeps ReadXml from adding the saved tools on top of rows from a
            ' previous showing.
            HerramientasDataSet1.Herramientas.Clear()
            ' An empty setting means no tools have been saved, so the table stays empty.
            If My.Settings.HerramientasExternas <> "" Then
                HerramientasDataSet1.ReadXml(New StringReader(My.Settings.HerramientasExternas))
            End If
            LlenarRejilla(dgHerramientas, HerramientasDataSet1.Herramientas)
        End If
    End Sub

    Private Sub btnExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminar.Click
        ' EndEdit commits the cell being edited before the current row is inspected.
        dgHerramientas.EndEdit()
        If dgHerramientas.CurrentRow IsNot Nothing AndAlso dlgComando.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FilaRejilla As DataGridViewRow = dgHerramientas.CurrentRow
            'en la fila nueva empieza una herramienta
            If FilaRejilla.IsNewRow Then
                FilaRejilla = dgHerramientas.Rows(dgHerramientas.Rows.Add())
                dgHerramientas.CurrentCell = FilaRejilla.Cells(colTitulo.Index)
            End If
            ' The chosen file path fills only the command cell. The title is left to the user, and
            ' focus moves to it when a new row was created.
            FilaRejilla.Cells(colComando.Index).Value = dlgComando.FileName
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Validate commits pending edits. If ConfirmarRejillas returns False, nothing is saved and
        ' the dialog stays open.
        Me.Validate()
        If Not ConfirmarRejillas(dgHerramientas) Then Exit Sub
        'una herramienta sin título no puede aparecer en el menú
        For Each Fila As HerramientasDataSet.HerramientasRow In HerramientasDataSet1.Herramientas.Select()
            If Fila.IsTituloNull OrElse Fila.Titulo = "" Then Fila.Delete()
        Next
        ' AcceptChanges removes the deleted rows for good, so GetXml writes only the tools that
        ' remain.
        HerramientasDataSet1.AcceptChanges()
        My.Settings.HerramientasExternas = HerramientasDataSet1.GetXml
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
