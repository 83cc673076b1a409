''' <summary>
''' Form that, when Button1 is clicked, stores a fixed code for whichever of r1 to r8 is checked,
''' closes itself, and exposes that code through TipoAcuifero.
''' </summary>
Public Class AcuiferosTipos
    Private m_Tipo As Integer
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Later checks overwrite earlier ones, so if several are checked the last one wins; if
        ' none is checked, m_Tipo keeps its previous value.
        If r1.Checked = True Then m_Tipo = 110
        If r2.Checked = True Then m_Tipo = 112
        If r3.Checked = True Then m_Tipo = 113
        If r4.Checked = True Then m_Tipo = 111
        If r5.Checked = True Then m_Tipo = 117
        If r6.Checked = True Then m_Tipo = 114
        If r7.Checked = True Then m_Tipo = 115
        If r8.Checked = True Then m_Tipo = 116
        Me.Close()
    End Sub

    Public ReadOnly Property TipoAcuifero() As Integer
        Get
            ' Returns 0 if the form closed without Button1 being clicked.
            Return m_Tipo
        End Get
    End Property

    Private Sub AcuiferosTipos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes 110 the result of an unchanged click.
        r1.Checked = True
    End Sub
End Class
