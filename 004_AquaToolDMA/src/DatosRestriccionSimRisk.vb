Imports System.Windows.Forms
Public Class DatosRestriccionSimRisk
    Private mGruposIso As AQTDataSet.RK_IsopDataTable
    Private mGrupoCentral As AQTDataSet.RK_IsopRow


    Public Property GruposIso() As AQTDataSet.RK_IsopDataTable
        Set(ByVal value As AQTDataSet.RK_IsopDataTable)
            mGruposIso = value
            Me.dwGruposIso.DataSource = mGruposIso

        End Set
        Get
            Return mGruposIso
        End Get
    End Property

   
    Public Property GrupoIsoCentral() As AQTDataSet.RK_IsopRow
        Set(ByVal value As AQTDataSet.RK_IsopRow)
            mGrupoCentral = value
            ' The central coefficient box binds through this source, so it edits this row only.
            Me.RKIsopBindingSource.DataSource = mGrupoCentral
        End Set
        Get
            Return mGrupoCentral
        End Get
    End Property

    ''' <summary>
    ''' Stamps each row the user adds with the current scenario code, so new groups belong to the
    ''' open scenario.
    ''' </summary>
    Private Sub dwGruposIso_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwGruposIso.DefaultValuesNeeded
        If e.Row.IsNewRow = True Then
            e.Row.Cells("codEscenario").Value = My.Forms.Main.AqtData.praCodEscenario

            End If


    End Sub

End Class
