''' <summary>
''' Dialog that edits a node's name: the setter copies the row's name into the text box, and the
''' getter writes the text back before returning the row, which must already be set.
''' </summary>
Public Class Nudo

    Private m_elem As AQTDataSet.TAuxEscElemRow

    Public Property Elemento() As AQTDataSet.TAuxEscElemRow
        Get
            m_elem.NomElem = txtNombre.Text
            Return m_elem
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_elem = value
            txtNombre.Text = m_elem.NomElem
        End Set
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
