' Checks the data of one scenario in a database opened through ClaseLectura by handing the work to
' per-model validators. The constructor opens the data and reads the scenario's Simula flags. It
' always creates the SIMGES validator, then either the GESCAL and SIMRISK validators as flagged,
' or an OPTIGES validator built on the SIMGES one. Construction problems accumulate in miError,
' and while that text is non-empty both Elemento and Escenario return ErrorInterno with it instead
' of validating. Elemento merges per-model reports and keeps the highest result, and Escenario
' runs one chosen model and writes its report to aqt1.err.
Option Strict On
Option Explicit On

Imports System.IO

Public Class clsValidador
    Dim clsSIMGES As clsValidaSimges
    Dim clsGESCAL As clsValidaGescal
    Dim clsSIMRISK As clsValidaSimrisk
    Dim clsOPTIGES As clsValidaOptiges
    Friend mCL As ClaseLectura
    Private mNom As String, mEscenario As Integer
    Private mSimulaGescal As Boolean, mSimulaSimrisk As Boolean, mSimulaOptiges As Boolean
    Private miError As String
    Private mCF As New clsFunciones
    Public Function Elemento(ByVal gfCodSIG As Integer, ByRef aMSG As String) As TipoResultadoRevision 'TComponente
        Dim dtDevuelto As DataTable
        Dim sTxt As String, sTxti As String
        Dim I As TipoResultadoRevision
        If Len(miError) > 0 Then
            aMSG = "Validador:" & vbCrLf & miError
            Return TipoResultadoRevision.ErrorInterno
        End If
        ' The scenario and element pair must give exactly one row. Zero rows or duplicates both
        ' end in ErroresFatales with message e1.
        dtDevuelto = mCL.dtConsultaBD("select * from TAuxEscElem where CodEscenario=" & _
                    mEscenario & " and CodElemento=" & gfCodSIG, False)
        If dtDevuelto.Rows.Count <> 1 Then
            aMSG = My.Resources.e1
            Return TipoResultadoRevision.ErroresFatales
        End If
        ' In OPTIGES mode, the SIMGES result is also taken into account, because the OPTIGES
        ' validator was built around that same SIMGES instance.
        If mSimulaOptiges Then
            sTxt = clsOPTIGES.Elemento(gfCodSIG, dtDevuelto.Rows(0))
            I = clsOPTIGES.pInfoErr
            If clsSIMGES.pInfoErr > I Then I = clsSIMGES.pInfoErr
        Else

            sTxt = clsSIMGES.Elemento(gfCodSIG, dtDevuelto.Rows(0))
            I = clsSIMGES.pInfoErr
            If mSimulaGescal Then
                sTxti = clsGESCAL.Elemento(gfCodSIG, dtDevuelto.Rows(0))
                ' The GESCAL report is appended under its own header only when it has text, so an
                ' empty report adds no lines.
                If sTxti <> "" Then sTxt = sTxt & vbCrLf & "Datos GESCAL" & vbCrLf & _
                               "--------------" & vbCrLf & sTxti
                If clsGESCAL.pInfoErr > I Then I = clsGESCAL.pInfoErr
            End If

            If mSimulaSimrisk Then
                sTxti = clsSIMRISK.Elemento(gfCodSIG, dtDevuelto.Rows(0))
                If sTxti <> "" Then sTxt = sTxt & vbCrLf & "Datos SIMRISK" & vbCrLf & _
                               "--------------" & vbCrLf & sTxti
                If clsSIMRISK.pInfoErr > I Then I = clsSIMRISK.pInfoErr
            End If
        End If

        aMSG = sTxt
        Return I
    End Function

    Public Function Escenario(Optional ByRef aMSG As String = "", Optional ByVal aModelo As eModelos = eModelos.SimGes) As TipoResultadoRevision 'TComponente
        Dim dtDevuelto As DataTable
        Dim sTxt As String, sTxti As String
        Dim I As TipoResultadoRevision
        If Len(miError) > 0 Then
            aMSG = "Validador:" & vbCrLf & miError
            Return TipoResultadoRevision.ErrorInterno
        End If

        dtDevuelto = mCL.dtConsultaBD("select * from TAuxEscElem where CodEscenario=" & _
                    mEscenario, False)
        ' A scenario with fewer than two element rows is rejected with message e0 before any model
        ' runs.
        If dtDevuelto.Rows.Count < 2 Then
            aMSG = My.Resources.e0
            Return TipoResultadoRevision.ErroresFatales
        End If

        ' Only the one model chosen by aModelo runs, and its report alone becomes aMSG.
        Select Case aModelo
            Case eModelos.SimGes
                sTxti = clsSIMGES.Escenario(dtDevuelto)
                aMSG = sTxti
                I = clsSIMGES.pInfoErr

            Case eModelos.Gescal
                sTxti = clsGESCAL.Escenario(dtDevuelto)
                aMSG = sTxti
                I = clsGESCAL.pInfoErr
            Case eModelos.SIMRISK
                sTxti = clsSIMRISK.Escenario(dtDevuelto)

                aMSG = sTxti
                I = clsSIMRISK.pInfoErr
            Case eModelos.OPTIGES
                sTxti = clsOPTIGES.Escenario(dtDevuelto)
                aMSG = sTxti
                I = clsOPTIGES.pInfoErr

        End Select

        ' For example, with mNom C:\d\m.mdb and PathEscenario Esc1, the report goes to
        ' C:\d\Esc1\aqt1.err.
        sTxt = Path.GetDirectoryName(mNom) & "\" & _
          mCL.sConsultaBD("Select PathEscenario from Escenario where  CodEscenario=" & _
                   mEscenario, False)
        If Right(sTxt, 1) <> "\" Then sTxt = sTxt & "\"
        sTxt = sTxt & "aqt1.err"
        ' False means the report file is overwritten on each run rather than appended to.
        Using S As New StreamWriter(sTxt, False)
            S.Write(aMSG)
            S.Close()
        End Using

        Return I
    End Function

    Public Sub New(ByVal Nom As String, ByVal Esce As Integer)
        mCL = New ClaseLectura(Nom, Esce)
        Try
            mEscenario = Esce
            ' A failure to open is recorded but does not stop the constructor. The query below
            ' then runs against the unopened data, and if it throws, the Catch adds a second
            ' message.
            If Not mCL.AbrirBDA() Then
                miError &= " Error abriendo archivo de datos "
            End If
            Dim dtDevuelto As DataTable
            dtDevuelto = mCL.dtConsultaBD("select * from Escenario where CodEscenario=" & _
                        mEscenario, False)
            clsSIMGES = New clsValidaSimges(mCL)
            ' Rows(0) assumes the scenario exists. If it does not, the exception lands in the
            ' Catch, and every later call returns ErrorInterno.
            mSimulaOptiges = CBool(dtDevuelto.Rows(0).Item("SimulaOptiges"))
            If Not mSimulaOptiges Then
                mSimulaGescal = CBool(dtDevuelto.Rows(0).Item("SimulaGescal"))
                mSimulaSimrisk = CBool(dtDevuelto.Rows(0).Item("SimulaSimRisk"))
                If mSimulaGescal Then

                    dtDevuelto = mCL.dtConsultaBD("Select * from MC_DatosGenerales where CodEscenario= " & _
                            mEscenario, False)
                    clsGESCAL = New clsValidaGescal(mCL, dtDevuelto.Rows(0))
                End If

                If mSimulaSimrisk Then
                    clsSIMRISK = New clsValidaSimrisk(mCL)
                End If
            Else
                ' The SIMGES validator is switched to the OPTIGES model before it is handed to the
                ' OPTIGES validator.
                clsSIMGES.pModelo = eModelos.OPTIGES
                clsOPTIGES = New clsValidaOptiges(mCL, clsSIMGES)
            End If
        Catch ex As Exception
            miError &= " Error iniciando función validador"
        End Try
        mNom = Nom
    End Sub

End Class
'Unidad de control para realizar las verificaciones de validad
