' Dialog that shows a starting rectangle beside an import rectangle and lets the user edit the
' import position; callers set both public fields before showing it and read rcImportar
' afterwards.
Option Strict On
Option Explicit On
Public Class Posicionar
    Public rcInicial As System.Drawing.RectangleF
    Public rcImportar As System.Drawing.RectangleF

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' The binding targets a copy of Location, so the typed values are parsed back here; CSng
        ' uses the current culture and throws on non-numeric text.
        rcImportar.X = CSng(txtImpX.Text)
        rcImportar.Y = CSng(txtImpY.Text)
    End Sub



    Private Sub Posicionar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binding a los controles
        txtImpX.DataBindings.Clear()
        txtImpX.DataBindings.Add("Text", rcImportar.Location, "X")
        txtImpY.DataBindings.Clear()
        txtImpY.DataBindings.Add("Text", rcImportar.Location, "Y")
        ' Height and width are only displayed and are never read back.
        txtImpHeight.Text = CStr(rcImportar.Height)
        txtImpWitdh.Text = CStr(rcImportar.Width)

        txtIniHeight.Text = CStr(rcInicial.Height)
        txtIniWidth.Text = CStr(rcInicial.Width)
        txtIniX.Text = CStr(rcInicial.X)
        txtIniY.Text = CStr(rcInicial.Y)

        txtDeltaL.Text = "1,0"

    End Sub
End Class
