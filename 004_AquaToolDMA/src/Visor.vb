' Hosts an embedded schematic control (AxEsquema1) in a form, turns the control's user actions
' into events for the host, and persists the open schematic file. AbrirArchivo records the path
' that every later save reuses, so it must run before any element is created or deleted, or before
' GuardarArchivo is called. Handlers re-raise control events using the element the control
' currently reports. Deletion takes two steps: the control's request is validated and confirmed
' here, and the host then calls BorrarElemento.
Imports System.Windows.Forms

Public Class Visor


    Public Event EditarElemento(ByVal CodElemento As Integer, ByVal gfCodSig As String, ByVal Ventana As Integer)
    Public Event NuevoElemento(ByVal TipoElemento As Integer, ByVal CodElemento As Integer, ByVal NombreElemento As String, ByVal NudoOrigen As Integer, ByVal NudoDestino As Integer, ByVal NumUser As Integer)
    Public Event PeticionBorrado(ByVal CodElemento As Integer, ByVal TipoElemento As Integer)
    Public Event CerrandoForm()
    Public Event AdjuntarArchivo(ByVal CodElemento As Integer, ByVal FileName As String)
    Public Event AdjuntarVer(ByVal CodElemento As Integer)

    ''' <summary>
    ''' Path recorded by AbrirArchivo; creation, deletion and GuardarArchivo all write back to this
    ''' file.
    ''' </summary>
    Private ArchivoAbierto As String
    Public Function DameImage() As Image


        Return AxEsquema1.Picture

    End Function


    ''' <summary>
    ''' Raises AdjuntarArchivo only when the user picks a file and presses OK; a cancelled dialog
    ''' raises nothing.
    ''' </summary>
    Private Sub AxEsquema1_AdjuntarArchivo(ByVal sender As Object, ByVal e As AxSolvaNix.__Esquema_AdjuntarArchivoEvent) Handles AxEsquema1.AdjuntarArchivo
        'Buscar documento y Adjuntar

        If dlgAdjuntarArchivo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RaiseEvent AdjuntarArchivo(AxEsquema1.CodigoElemento, dlgAdjuntarArchivo.FileName)
        End If

    End Sub

    Private Sub AxEsquema1_AdjuntarVer(ByVal sender As Object, ByVal e As AxSolvaNix.__Esquema_AdjuntarVerEvent) Handles AxEsquema1.AdjuntarVer
        RaiseEvent AdjuntarVer(AxEsquema1.CodigoElemento)
    End Sub

    ''' <summary>
    ''' Origin and destination nodes come from the event arguments, while type, code, name and
    ''' screen number are read from the control.
    ''' </summary>
    Private Sub AxEsquema1_CreacionNuevoElemento(ByVal sender As Object, ByVal e As AxSolvaNix.__Esquema_CreacionNuevoElementoEvent) Handles AxEsquema1.CreacionNuevoElemento

        RaiseEvent NuevoElemento(AxEsquema1.TipoElemento, AxEsquema1.CodigoElemento, AxEsquema1.NombreElemento, e.elemIni, e.elemFin, AxEsquema1.NumeroPantallaElemento)
        ' Saves right after announcing the new element, so the file already includes it.
        AxEsquema1.ArchivoGuardar(ArchivoAbierto)

    End Sub

    Private Sub AxEsquema1_EditarElemento1(ByVal sender As Object, ByVal e As AxSolvaNix.__Esquema_EditarElementoEvent) Handles AxEsquema1.EditarElemento
        ' Only the event's gfCodSIG is passed on, with an empty string and window 1 as fixed
        ' values.
        RaiseEvent EditarElemento(e.gfCodSIG, "", 1)
    End Sub

    Private Sub Visor_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        RaiseEvent CerrandoForm()
    End Sub

    Public Sub Repintar()

        AxEsquema1.Refresh()

    End Sub

    Public Sub AbrirArchivo(ByVal NombreArchivo As String)

        AxEsquema1.ArchivoAbrir(NombreArchivo)
        ArchivoAbierto = NombreArchivo

    End Sub

    Public Sub GuardarArchivo()
        AxEsquema1.ArchivoGuardar(ArchivoAbierto)
    End Sub

    Public Property NombreElemento As String
        Get
            Return AxEsquema1.NombreElemento
        End Get
        Set(ByVal value As String)
            ' The assignment is ignored while the control reports element code -1.
            If AxEsquema1.CodigoElemento <> -1 Then AxEsquema1.NombreElemento = value
        End Set
    End Property

    Private Sub Visor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try


        Catch ex As Exception

        End Try

    End Sub

    Private Sub AxEsquema1_PeticionBorrado(ByVal sender As Object, ByVal e As AxSolvaNix.__Esquema_PeticionBorradoEvent) Handles AxEsquema1.PeticionBorrado

        'Validaciones

        Select Case AxEsquema1.TipoElemento
            ' Types 20, 90 and 80 skip the connection check. Any other type is refused if the data
            ' layer reports an origin or destination node above zero.
            Case 20
            Case 90
            Case 80
            Case Else
                If (Main.AqtData.DameNudoOrigen(e.gfCodSIG) > 0) Or _
                    (Main.AqtData.DameNudoDestino(e.gfCodSIG) > 0) Then

                    MsgBox(My.Resources.msgImposibleBorrarConectado, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)

                    Exit Sub

                End If

        End Select

        ' The No button is the default, so pressing Enter cancels. Nothing is deleted here; the
        ' host is expected to call BorrarElemento.
        If MsgBox(My.Resources.msgBorrarElemento, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            RaiseEvent PeticionBorrado(e.gfCodSIG, AxEsquema1.TipoElemento)
        End If

    End Sub

    Public Sub BorrarElemento(ByVal CodElemento As Integer)
        AxEsquema1.Focus()
        ' The control deletes whichever element is selected, so the selection must come before
        ' BorrarElemento.
        AxEsquema1.Seleccionar(CodElemento)
        Main.RelSecundarias(-2) 'Borra las relaciones secundarias del elemento
        AxEsquema1.BorrarElemento()
        Main.RelSecundarias(-1) 'Guarda las relaciones secundarias en la tabla RelSecundarias
        ' Saves so the deletion persists in the open file.
        AxEsquema1.ArchivoGuardar(ArchivoAbierto)
    End Sub

    Public Sub SeleccionarCentrar(ByVal CodElemento As Long)
        AxEsquema1.SeleccionarCentrarElemento(CodElemento)
    End Sub
End Class
