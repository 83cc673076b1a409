Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Xunit

''' <summary>
''' El idioma elegido en Ayuda ▸ Idioma se aplica al arrancar, antes de crear la ventana principal.
''' </summary>
Public Class IdiomaTests

    <Fact>
    Public Sub ElArranqueAplicaElIdiomaGuardado()
        Dim programa As Assembly = GetType(Main).Assembly
        Dim ajustes As Configuration.ApplicationSettingsBase = CType(programa.GetType("AquaToolDMA.My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim idioma As Object = ajustes("Idioma"), cultura As CultureInfo = Thread.CurrentThread.CurrentUICulture
        Try
            ajustes("Idioma") = "en"
            Dim aplicacion As Object = Activator.CreateInstance(programa.GetType("AquaToolDMA.My.MyApplication"))
            aplicacion.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(aplicacion, Nothing)

            Assert.Equal("en", Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
            ' Los mensajes salen ya de los recursos ingleses, no de los españoles.
            Dim recursos As New Resources.ResourceManager("AquaToolDMA.Resources", programa)
            Assert.NotEqual(recursos.GetString("msgDebeReiniciarAplicacion", CultureInfo.InvariantCulture), recursos.GetString("msgDebeReiniciarAplicacion"))
        Finally
            ajustes("Idioma") = idioma
            Thread.CurrentThread.CurrentUICulture = cultura
        End Try
    End Sub

End Class
