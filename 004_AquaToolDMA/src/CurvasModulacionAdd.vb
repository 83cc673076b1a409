''' <summary>
''' Dialog that adds one modulation curve to the current scenario: loading appends a new row to the
''' scenario's curve table and binds the form to it, OK saves the whole table and Cancel closes it.
''' </summary>
Public Class CurvasModulacionAdd

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' An empty name stops the save and leaves the dialog open.
        If txtNombre.Text = "" Then
            MsgBox(My.Resources.msgNombreCurva, vbExclamation)
            Exit Sub
        End If
        Me.Validate()
        ' Validate, then EndEdit, copies pending control edits into the row before saving.
        Me.MCcurvasModulacionBindingSource.EndEdit()
        Main.AqtData.UpdateCurvaModulacion(Me.m_curvas)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private m_curvas As New AQTDataSet.MC_curvasModulacionDataTable

    Private Sub CurvasModulacionAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_curvas = Main.AqtData.DameCurvasEscenario()
        ' The new row takes the next id, an empty name, twelve values of 1 and the current
        ' scenario code.
        MCcurvasModulacionBindingSource.DataSource = m_curvas.AddMC_curvasModulacionRow(Main.AqtData.DameCurvaModulacionMaxId(), "", 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, Main.AqtData.praCodEscenario)
    End Sub
End Class
