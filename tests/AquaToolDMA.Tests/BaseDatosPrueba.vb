' Los trabajos del programa cambian el directorio actual del proceso: las pruebas no corren a la vez.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Copias de la plantilla de base de datos bdaqt.0 que la compilación deja junto a la dll de pruebas.
''' </summary>
Public Module BaseDatosPrueba

    ''' <summary>Copia nueva de bdaqt.0 en una carpeta temporal nueva; devuelve su ruta.</summary>
    Public Function CopiaPlantilla() As String
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "aqt_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(carpeta)
        Dim archivo As String = IO.Path.Combine(carpeta, "proyecto.bda")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bdaqt.0"), archivo)
        Return archivo
    End Function

    ''' <summary>Ejecuta en la base de datos la orden SQL con los valores como parámetros.</summary>
    Public Sub Ejecuta(ByVal bda As String, ByVal sql As String, ByVal ParamArray valores() As Object)
        Using cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & bda)
            cn.Open()
            Dim com As New OleDb.OleDbCommand(sql, cn)
            For Each v As Object In valores
                com.Parameters.AddWithValue("?", v)
            Next
            com.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Filas de la consulta SQL en la base de datos, con los valores como parámetros.</summary>
    Public Function Consulta(ByVal bda As String, ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        Using cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & bda)
            Dim da As New OleDb.OleDbDataAdapter(sql, cn)
            For Each v As Object In valores
                da.SelectCommand.Parameters.AddWithValue("?", v)
            Next
            da.Fill(dt)
        End Using
        Return dt
    End Function

End Module
