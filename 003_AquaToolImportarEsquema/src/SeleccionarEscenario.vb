Public Class SeleccionarEscenario

    Public WriteOnly Property Escenarios() As DataTable
        Set(ByVal value As DataTable)
            dgEscenario.DataSource = value
        End Set
    End Property

    ''' <summary>
    ''' Código del escenario elegido; -1 si se cancela o no hay fila seleccionada.
    ''' </summary>
    Public ReadOnly Property CodEscenario() As Integer
        Get
            If Me.DialogResult <> System.Windows.Forms.DialogResult.OK OrElse dgEscenario.CurrentRow Is Nothing Then Return -1
            Return CInt(CType(dgEscenario.CurrentRow.DataBoundItem, DataRowView).Item("CodEscenario"))
        End Get
    End Property

End Class
