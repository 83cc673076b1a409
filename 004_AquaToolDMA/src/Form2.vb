''' <summary>
''' Fills the AcuifMatrizdePaso table of the dataset when the form loads, and writes edited rows
''' back through the table adapter when the navigator's save button is clicked.
''' </summary>
Public Class Form2

    Private Sub AcuifMatrizdePasoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcuifMatrizdePasoBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row still being edited, so that Update sees and saves its changes.
        Me.AcuifMatrizdePasoBindingSource.EndEdit()
        Me.AcuifMatrizdePasoTableAdapter.Update(Me.AQTDataSet.AcuifMatrizdePaso)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcuifMatrizdePasoTableAdapter.Fill(Me.AQTDataSet.AcuifMatrizdePaso)

    End Sub

End Class
