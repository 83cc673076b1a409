' Handles the fourteen curve buttons on the reservoir form, which share one handler. It snapshots
' the curve numbers stored in the current rows of the four binding sources and opens the
' CurvasModulacion dialog on the curve chosen in the clicked button's combo. It then rebinds every
' curve combo to a fresh list and restores the selections. Afterwards, columns that point to a
' deleted curve are reset to -1. If the dialog returned Yes, its NumCurva is written to the
' clicked button's column. The dialog is read completely before it is disposed.
Imports System.Math
Imports AquaToolDMA.AQTLibValidacionDatosDMA
Imports AquaToolDMA.AQTEscrituraDatos
Imports MapWinInterfaces

Partial Public Class Embalse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The clicked control is identified by its Name string, not by reference, so renaming a button
    ''' in the designer makes both Select blocks miss it. With no match, NumCurva keeps whatever
    ''' value the dialog already held.
    ''' </summary>
    Private Sub btnCurva_Click(sender As Object, e As EventArgs) Handles btnCurvaTempEpi.Click, btnCurvaVMFoto.Click, btnCurvaVMRadiacion.Click, btnCurvaVMViento.Click, btnCurvaTempHipo.Click, btnDispersion.Click, btnEntEpi.Click, btnM2HumRel.Click, btnM2Nubosidad.Click, btnM2RadSolar.Click, btnM2TempAire.Click, btnM2VelViento.Click, btnSalEpi.Click, btnVarTermo.Click
        'Crear diccionario, para guardar los valores que se tienen en la BB.DD.
        Dim valoresActuales As New Dictionary(Of String, Integer)
        valoresActuales.Add("ncVariacRadAtm", MCOxigenoDisueltoBindingSource.Current("ncVariacRadAtm"))
        valoresActuales.Add("ncVariacFotop", MCOxigenoDisueltoBindingSource.Current("ncVariacFotop"))
        valoresActuales.Add("ncVariacVelocVto", MCOxigenoDisueltoBindingSource.Current("ncVariacVelocVto"))
        ' Both temperature sources use a column named numeroCurva, so the snapshot keys get the
        ' Epi and Hipo suffixes to keep the two values apart.
        valoresActuales.Add("numeroCurvaEpi", MCTemperaturaEpiBindingSource.Current("numeroCurva"))
        valoresActuales.Add("ncHSW", MCTemperaturaEpiBindingSource.Current("ncHSW"))
        valoresActuales.Add("ncTaire", MCTemperaturaEpiBindingSource.Current("ncTaire"))
        valoresActuales.Add("ncHumRel", MCTemperaturaEpiBindingSource.Current("ncHumRel"))
        valoresActuales.Add("ncNub", MCTemperaturaEpiBindingSource.Current("ncNub"))
        valoresActuales.Add("ncVelViento", MCTemperaturaEpiBindingSource.Current("ncVelViento"))
        valoresActuales.Add("numeroCurvaHipo", MCTemperaturaHipoBindingSource.Current("numeroCurva"))
        valoresActuales.Add("NumCurvaDisp", MC_DGEmbalsesBindingSource.Current("NumCurvaDisp"))
        valoresActuales.Add("ncQentEpi", MC_DGEmbalsesBindingSource.Current("ncQentEpi"))
        valoresActuales.Add("ncQsalEpi", MC_DGEmbalsesBindingSource.Current("ncQsalEpi"))
        valoresActuales.Add("ncTermoclina", MC_DGEmbalsesBindingSource.Current("ncTermoclina"))

        'En "CurvasModulacion" se pondrán a -1 las variables que tengan la curva borrada
        Select Case DirectCast(sender, Control).Name
            Case "btnCurvaVMRadiacion"
                CurvasModulacion.NumCurva = cmbVMRadiacion.SelectedValue
            Case "btnCurvaVMFoto"
                CurvasModulacion.NumCurva = cmbVMFoto.SelectedValue
            Case "btnCurvaVMViento"
                CurvasModulacion.NumCurva = cmbVMViento.SelectedValue
            Case "btnCurvaTempEpi"
                CurvasModulacion.NumCurva = cmbTempEpi.SelectedValue
            Case "btnM2RadSolar"
                CurvasModulacion.NumCurva = cmbM2RadSolar.SelectedValue
            Case "btnM2TempAire"
                CurvasModulacion.NumCurva = cmbM2TempAire.SelectedValue
            Case "btnM2HumRel"
                CurvasModulacion.NumCurva = cmbM2HumRel.SelectedValue
            Case "btnM2Nubosidad"
                CurvasModulacion.NumCurva = cmbM2Nubosidad.SelectedValue
            Case "btnM2VelViento"
                CurvasModulacion.NumCurva = cmbM2VelViento.SelectedValue
            Case "btnCurvaTempHipo"
                CurvasModulacion.NumCurva = cmbTempHipo.SelectedValue
            Case "btnDispersion"
                CurvasModulacion.NumCurva = cmbDispersion.SelectedValue
            Case "btnEntEpi"
                CurvasModulacion.NumCurva = cmbEntEpi.SelectedValue
            Case "btnSalEpi"
                CurvasModulacion.NumCurva = cmbSalEpi.SelectedValue
            Case "btnVarTermo"
                CurvasModulacion.NumCurva = cmbVarTermo.SelectedValue
        End Select
        ' Modal call that returns only when the dialog closes. The dialog may add, edit or delete
        ' curves, so every list and stored reference read before this point may be stale
        ' afterwards.
        CurvasModulacion.ShowDialog()

        'Volver a actualizar los combobox por si se ha editado alguna curva
        cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbVMViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario

        cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario

        cmbTempHipo.DataSource = Main.AqtData.DameListaCurvasDeEscenario

        cmbDispersion.DataSource = Main.AqtData.DameListaCurvasDeEscenario

        cmbEntEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        cmbSalEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario


        cmbVarTermo.DataSource = Main.AqtData.DameListaCurvasDeEscenario


        ' Puts back the selections captured before the dialog opened. A number whose curve was
        ' deleted may no longer be in the new list; the loop below turns such references into -1.
        cmbVMRadiacion.SelectedValue = valoresActuales("ncVariacRadAtm")
        cmbVMFoto.SelectedValue = valoresActuales("ncVariacFotop")
        cmbVMViento.SelectedValue = valoresActuales("ncVariacVelocVto")
        cmbTempEpi.SelectedValue = valoresActuales("numeroCurvaEpi")
        cmbM2RadSolar.SelectedValue = valoresActuales("ncHSW")
        cmbM2TempAire.SelectedValue = valoresActuales("ncTaire")
        cmbM2HumRel.SelectedValue = valoresActuales("ncHumRel")
        cmbM2Nubosidad.SelectedValue = valoresActuales("ncNub")
        cmbM2VelViento.SelectedValue = valoresActuales("ncVelViento")
        cmbTempHipo.SelectedValue = valoresActuales("numeroCurvaHipo")
        cmbDispersion.SelectedValue = valoresActuales("NumCurvaDisp")
        cmbEntEpi.SelectedValue = valoresActuales("ncQentEpi")
        cmbSalEpi.SelectedValue = valoresActuales("ncQsalEpi")
        cmbVarTermo.SelectedValue = valoresActuales("ncTermoclina")


        'Y en la tabla se volverán asignará -1 en las columnas que estén la curva borrada
        For Each NumCurva As Integer In CurvasModulacion.CurvasBorradas
            ' The comparison reads the live row rather than the snapshot, and the combo and the
            ' column are both set so the display and the stored data stay in agreement.
            If MCOxigenoDisueltoBindingSource.Current("ncVariacRadAtm") = NumCurva Then
                cmbVMRadiacion.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current("ncVariacRadAtm") = -1
            End If

            If MCOxigenoDisueltoBindingSource.Current("ncVariacFotop") = NumCurva Then
                cmbVMFoto.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current("ncVariacFotop") = -1
            End If

            If MCOxigenoDisueltoBindingSource.Current("ncVariacVelocVto") = NumCurva Then
                cmbVMViento.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current("ncVariacVelocVto") = -1
            End If

            ' The epilimnion temperature source holds six curve references, and each one is
            ' checked separately.
            If MCTemperaturaEpiBindingSource.Current("numeroCurva") = NumCurva Then
                cmbTempEpi.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current("numeroCurva") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current("ncHSW") = NumCurva Then
                cmbM2RadSolar.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current("ncHSW") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current("ncTaire") = NumCurva Then
                cmbM2TempAire.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current("ncTaire") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current("ncHumRel") = NumCurva Then
                cmbM2HumRel.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current("ncHumRel") = -1

            End If
            If MCTemperaturaEpiBindingSource.Current("ncNub") = NumCurva Then
                cmbM2Nubosidad.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current("ncNub") = -1

            End If
            If MCTemperaturaEpiBindingSource.Current("ncVelViento") = NumCurva Then
                cmbM2VelViento.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current("ncVelViento") = -1
            End If

            ' The hypolimnion source has only the one curve reference.
            If MCTemperaturaHipoBindingSource.Current("numeroCurva") = NumCurva Then
                cmbTempHipo.SelectedValue = -1
                MCTemperaturaHipoBindingSource.Current("numeroCurva") = -1
            End If

            ' The general reservoir source holds the dispersion, epilimnion inflow and outflow,
            ' and thermocline curve references.
            If MC_DGEmbalsesBindingSource.Current("NumCurvaDisp") = NumCurva Then
                cmbDispersion.SelectedValue = -1
                MC_DGEmbalsesBindingSource.Current("NumCurvaDisp") = -1
            End If

            If MC_DGEmbalsesBindingSource.Current("ncQentEpi") = NumCurva Then
                cmbEntEpi.SelectedValue = -1
                MC_DGEmbalsesBindingSource.Current("ncQentEpi") = -1
            End If
            If MC_DGEmbalsesBindingSource.Current("ncQsalEpi") = NumCurva Then
                cmbSalEpi.SelectedValue = -1
                MC_DGEmbalsesBindingSource.Current("ncQsalEpi") = -1
            End If

            If MC_DGEmbalsesBindingSource.Current("ncTermoclina") = NumCurva Then
                cmbVarTermo.SelectedValue = -1
                MC_DGEmbalsesBindingSource.Current("ncTermoclina") = -1
            End If

        Next

        ' Runs after the deletion sweep, so a curve chosen in the dialog overrides a -1 just
        ' written to the clicked button's column. Any result other than Yes leaves the restored or
        ' cleared values as they are.
        If CurvasModulacion.DialogResult = Windows.Forms.DialogResult.Yes Then
            ' This mapping from button name to combo and column must match the earlier Select Case
            ' and the snapshot keys; a new curve button needs an entry in all three.
            Select Case DirectCast(sender, Control).Name
                Case "btnCurvaVMRadiacion"
                    cmbVMRadiacion.SelectedValue = CurvasModulacion.NumCurva
                    ' Writes the same number to the combo and to the row so the combo and the data
                    ' agree without waiting for data binding.
                    MCOxigenoDisueltoBindingSource.Current("ncVariacRadAtm") = CurvasModulacion.NumCurva
                Case "btnCurvaVMFoto"
                    cmbVMFoto.SelectedValue = CurvasModulacion.NumCurva
                    MCOxigenoDisueltoBindingSource.Current("ncVariacFotop") = CurvasModulacion.NumCurva
                Case "btnCurvaVMViento"
                    cmbVMViento.SelectedValue = CurvasModulacion.NumCurva
                    MCOxigenoDisueltoBindingSource.Current("ncVariacVelocVto") = CurvasModulacion.NumCurva
                Case "btnCurvaTempEpi"
                    cmbTempEpi.SelectedValue = CurvasModulacion.NumCurva
                    ' The epilimnion temperature curve is written to numeroCurva, the same column
                    ' name the hypolimnion branch uses on its own binding source.
                    MCTemperaturaEpiBindingSource.Current("numeroCurva") = CurvasModulacion.NumCurva
                Case "btnM2RadSolar"
                    cmbM2RadSolar.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current("ncHSW") = CurvasModulacion.NumCurva
                Case "btnM2TempAire"
                    cmbM2TempAire.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current("ncTaire") = CurvasModulacion.NumCurva
                Case "btnM2HumRel"
                    cmbM2HumRel.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current("ncHumRel") = CurvasModulacion.NumCurva

                Case "btnM2Nubosidad"
                    cmbM2Nubosidad.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current("ncNub") = CurvasModulacion.NumCurva

                Case "btnM2VelViento"
                    cmbM2VelViento.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current("ncVelViento") = CurvasModulacion.NumCurva

                Case "btnCurvaTempHipo"
                    cmbTempHipo.SelectedValue = CurvasModulacion.NumCurva
                    ' Targets MCTemperaturaHipoBindingSource, unlike the epilimnion branches, even
                    ' though the column name is the same.
                    MCTemperaturaHipoBindingSource.Current("numeroCurva") = CurvasModulacion.NumCurva

                Case "btnDispersion"
                    cmbDispersion.SelectedValue = CurvasModulacion.NumCurva
                    MC_DGEmbalsesBindingSource.Current("NumCurvaDisp") = CurvasModulacion.NumCurva

                Case "btnEntEpi"
                    cmbEntEpi.SelectedValue = CurvasModulacion.NumCurva
                    MC_DGEmbalsesBindingSource.Current("ncQentEpi") = CurvasModulacion.NumCurva
                Case "btnSalEpi"
                    cmbSalEpi.SelectedValue = CurvasModulacion.NumCurva
                    MC_DGEmbalsesBindingSource.Current("ncQsalEpi") = CurvasModulacion.NumCurva

                Case "btnVarTermo"
                    cmbVarTermo.SelectedValue = CurvasModulacion.NumCurva
                    MC_DGEmbalsesBindingSource.Current("ncTermoclina") = CurvasModulacion.NumCurva

            End Select
        End If

        ' NumCurva, DialogResult and CurvasBorradas are all read above, so this must stay the last
        ' use of the dialog in the handler.
        CurvasModulacion.Dispose()

    End Sub

End Class
