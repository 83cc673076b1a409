''' <summary>
''' Dialog that shows an assigned DBF data table in a grid as soon as it is set.
''' </summary>
Public Class CapaVerDatos
    Private m_DatosDBF As DataTable

    Public WriteOnly Property DatosDBF() As DataTable
        Set(ByVal value As DataTable)
            m_DatosDBF = value
            DataGridView1.DataSource = m_DatosDBF
        End Set
    End Property
End Class
