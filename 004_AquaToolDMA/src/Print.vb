Imports System.Drawing.Printing

''' <summary>
''' Imprime el esquema tal como lo dibuja la ventana del esquema (Visor.DameImage), ajustado a los
''' márgenes de la página y sin deformarlo.
''' </summary>
Public Class Print

    ''' <summary>
    ''' One PrintDocument serves printing, preview and page setup, so margins chosen in PageSetup
    ''' apply to later prints and previews from this instance.
    ''' </summary>
    Private WithEvents Documento As New PrintDocument
    Private Imagen As Image

    Public Sub PrintProyect()
        ' StandardPrintController prints without the progress window that the default controller
        ' shows.
        Documento.PrintController = New StandardPrintController
        Using dlgImprimir As New PrintDialog
            dlgImprimir.Document = Documento
            dlgImprimir.UseEXDialog = True
            If dlgImprimir.ShowDialog() = DialogResult.OK Then
                ' The image is taken only once the dialog is accepted, so it shows the scheme as
                ' it is at printing time.
                Imagen = Main.chVisor.DameImage()
                Documento.Print()
            End If
        End Using
    End Sub

    Public Sub PrintPreview()
        Documento.PrintController = New StandardPrintController
        Imagen = Main.chVisor.DameImage()
        Using dlgVistaPrevia As New PrintPreviewDialog
            dlgVistaPrevia.Document = Documento
            dlgVistaPrevia.Width = 800
            dlgVistaPrevia.Height = 600
            dlgVistaPrevia.ShowDialog()
        End Using
    End Sub

    Public Sub PageSetup()
        Using dlgPagina As New PageSetupDialog
            dlgPagina.Document = Documento
            dlgPagina.ShowDialog()
        End Using
    End Sub

    Private Sub Documento_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles Documento.PrintPage
        Dim Area As Rectangle = e.MarginBounds
        ' The smaller ratio fits the whole image inside the margins while keeping its proportions,
        ' and it also enlarges small images. For example, a 2000×1000 image on a 700×900 area
        ' gives 0.35 and is drawn at 700×350.
        Dim Escala As Double = Math.Min(Area.Width / Imagen.Width, Area.Height / Imagen.Height)
        e.Graphics.DrawImage(Imagen, Area.Left, Area.Top, CInt(Imagen.Width * Escala), CInt(Imagen.Height * Escala))
        ' The scheme always fits on a single page.
        e.HasMorePages = False
    End Sub

End Class
