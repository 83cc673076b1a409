' Opens a scenario from a database file by reconnecting, reloading the scenario table and copying
' the chosen row's fields into the active-scenario state, returning True on success and False
' after showing any exception.
Option Strict Off
Option Explicit On

Imports AquaTool.Data.Simulacion
Imports AquaTool.Servicios

Partial Public Class Data

    'Parámetros del escenario activo




    Public Function AbrirEscenario(ByVal FileName As String, ByVal esc As AQTDataSet.EscenarioRow) As Boolean
        m_praBaseDatos = FileName
        ConnectString()
        Try
            dsEscenarios = dtEscenarios.GetData
            m_praCodEscenario = esc.CodEscenario
            m_praNumEscenarios = dsEscenarios.Rows.Count
            praPathEscenario = esc.PathEscenario
            praTopologia = esc.ArchTopo
            m_praNombreEscenario = esc.NomEscenario
            m_praNombreModelo = esc.NomModelo
            m_praTipoModelo = esc.TipoModelo
            mDatosAportacionesSimGes = esc.DatosAportacionesSimGes
            mDatosAportacionesGesCal = esc.DatosAportacionesGesCal
            praArchResul = esc.ArchResul
            praArchAport = esc.ArchAport
            praModelarGesCal = esc.SimulaGescal
            praModelarSimRisk = esc.SimulaSimRisk
            praModelarOptiGes = esc.SimulaOptiges

            ' Quality data is taken only when exactly one general row exists; otherwise
            ' m_MCDatosGenerales becomes Nothing and the Gescal file paths keep their earlier
            ' values.
            If DameDatosGeneralesCalidad.Rows.Count = 1 Then
                m_MCDatosGenerales = DameDatosGeneralesCalidad.Rows(0)
                praArchGescal = m_MCDatosGenerales.ArchResul
                praArchAportGescal = m_MCDatosGenerales.ArchAport
            Else
                m_MCDatosGenerales = Nothing
            End If

            ' Set last, so a failure keeps the old name here while m_praBaseDatos already holds
            ' the new one.
            m_SysFileName = FileName
            Return True
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Function

End Class
