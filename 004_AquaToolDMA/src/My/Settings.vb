Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' El proveedor de configuración de Mono escribe vacío en user.config el valor de un ajuste que
        ''' sigue en su valor por defecto, y al leerlo después ese vacío sustituye al valor por defecto
        ''' (la lista de herramientas externas queda sin XML). Antes de guardar, cada ajuste toma como
        ''' propio el valor que tiene, que así se escribe.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Valor As System.Configuration.SettingsPropertyValue In PropertyValues
                Valor.PropertyValue = Valor.PropertyValue
            Next
        End Sub

    End Class

End Namespace
