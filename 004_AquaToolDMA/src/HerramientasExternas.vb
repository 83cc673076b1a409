Imports System.IO

''' <summary>
''' Lista de herramientas externas del menú Herramientas, guardada en la configuración del usuario
''' como el XML de un HerramientasDataSet.
''' </summary>
Public Class HerramientasExternas

    ' La rejilla no se enlaza a la tabla: la rejilla enlazada de Mono crea dos filas al entrar en la
    ' fila nueva y pierde la celda actual. Se llena con la lista al mostrarse y la lista se rehace
    ' con sus filas al aceptar.
    Private Sub HerramientasExternas_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            'las casillas de una herramienta nueva empiezan sin marcar
            For Each Columna As DataColumn In HerramientasDataSet1.Herramientas.Columns
                If Columna.DataType Is GetType(Boolean) Then Columna.DefaultValue = False
            Next
            dgHerramientas.Rows.Clear()
            HerramientasDataSet1.Herramientas.Clear()
            If My.Settings.HerramientasExternas <> "" Then
                HerramientasDataSet1.ReadXml(New StringReader(My.Settings.HerramientasExternas))
            End If
            For Each Fila As DataRow In HerramientasDataSet1.Herramientas.Rows
                Dim FilaRejilla As DataGridViewRow = dgHerramientas.Rows(dgHerramientas.Rows.Add())
                For Each Celda As DataGridViewCell In FilaRejilla.Cells
                    Celda.Value = Fila(Celda.OwningColumn.DataPropertyName)
                Next
            Next
        End If
    End Sub

    Private Sub btnExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminar.Click
        dgHerramientas.EndEdit()
        If dgHerramientas.CurrentRow IsNot Nothing AndAlso dlgComando.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FilaRejilla As DataGridViewRow = dgHerramientas.CurrentRow
            'en la fila nueva empieza una herramienta
            If FilaRejilla.IsNewRow Then
                FilaRejilla = dgHerramientas.Rows(dgHerramientas.Rows.Add())
                dgHerramientas.CurrentCell = FilaRejilla.Cells(colTitulo.Index)
            End If
            FilaRejilla.Cells(colComando.Index).Value = dlgComando.FileName
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Validate()
        dgHerramientas.EndEdit()
        HerramientasDataSet1.Herramientas.Clear()
        For Each FilaRejilla As DataGridViewRow In dgHerramientas.Rows
            'una herramienta sin título no puede aparecer en el menú
            If FilaRejilla.IsNewRow OrElse Convert.ToString(FilaRejilla.Cells(colTitulo.Index).Value) = "" Then Continue For
            Dim Fila As HerramientasDataSet.HerramientasRow = HerramientasDataSet1.Herramientas.NewHerramientasRow
            For Each Celda As DataGridViewCell In FilaRejilla.Cells
                If Celda.Value IsNot Nothing Then Fila(Celda.OwningColumn.DataPropertyName) = Celda.Value
            Next
            HerramientasDataSet1.Herramientas.AddHerramientasRow(Fila)
        Next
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
