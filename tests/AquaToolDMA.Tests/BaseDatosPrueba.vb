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

End Module
