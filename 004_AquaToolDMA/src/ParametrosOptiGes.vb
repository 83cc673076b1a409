''' <summary>
''' Edits the OptiGes parameters of one scenario row in place. The setter binds five text boxes to
''' the row's columns and shows the inflow data source as a list index, the stored value minus one
''' (1 to 3 become 0 to 2). OK validates the focused box and writes the index back plus one. Neither
''' button saves or undoes anything, so the caller decides what to keep, and Escenario must be set
''' before the dialog is shown.
''' </summary>
Public Class ParametrosOptiGes

    Private m_Escenario As AQTDataSet.EscenarioRow

    Public Property Escenario() As AQTDataSet.EscenarioRow
        Get
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.EscenarioRow)
            m_Escenario = value
            Dim Campos() As String = {"OTTamOpti", "OTNumOpti", "OTKConducciones", "OTKDemandas", "OTKByPass"}
            Dim Textos() As TextBox = {txtOTTamOpti, txtOTNumOpti, txtOTKConducciones, txtOTKDemandas, txtOTKByPass}
            For i As Integer = 0 To Campos.Length - 1
                Textos(i).DataBindings.Clear()
                Textos(i).DataBindings.Add("Text", m_Escenario, Campos(i), False, DataSourceUpdateMode.OnPropertyChanged)
            Next
            '1 año medio, 2 serie histórica, 3 archivo de aportaciones
            cmbAportaciones.SelectedIndex = m_Escenario.DatosAportacionesOptiGes - 1
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Validate()
        m_Escenario.DatosAportacionesOptiGes = cmbAportaciones.SelectedIndex + 1
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
