''' <summary>
''' A dialog for choosing a scenario to copy from. Each time it is shown, it refills the combo with
''' the scenario list and selects the open scenario. The rbEscenario option enables or disables the
''' combo, and RowEscenario returns the selected scenario row.
''' </summary>
Public Class NuevoProyectoEscenario

    ''' <summary>
    ''' El escenario del que se copia el nuevo escenario.
    ''' </summary>
    Public ReadOnly Property RowEscenario() As AQTDataSet.EscenarioRow
        Get
            If cmbEscenario.SelectedItem Is Nothing Then Return Nothing
            ' The combo's items are DataRowViews of the bound table, so the typed row is taken
            ' from the view. The selection is returned even when the combo is disabled.
            Return CType(CType(cmbEscenario.SelectedItem, DataRowView).Row, AQTDataSet.EscenarioRow)
        End Get
    End Property

    Private Sub NuevoProyectoEscenario_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        'la lista se lee cada vez que se muestra, con el escenario abierto seleccionado
        If Visible Then
            cmbEscenario.DataSource = Main.AqtData.DameListaEscenarios
            cmbEscenario.SelectedValue = Main.AqtData.praCodEscenario
        End If
    End Sub

    Private Sub rbEscenario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEscenario.CheckedChanged
        cmbEscenario.Enabled = rbEscenario.Checked
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
