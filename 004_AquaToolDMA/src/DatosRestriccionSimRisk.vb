Imports System.Windows.Forms
Public Class DatosRestriccionSimRisk
    ''' <summary>
    ''' Holds the groups shown in dwGruposIso.
    ''' </summary>
    Private mGruposIso As AQTDataSet.RK_IsopDataTable
    Private mGrupoCentral As AQTDataSet.RK_IsopRow


    Public Property GruposIso() As AQTDataSet.RK_IsopDataTable
        Set(ByVal value As AQTDataSet.RK_IsopDataTable)
            mGruposIso = value
            ' From here on, every row created in the table gets the open scenario and the next
            ' group number.
            AddHandler mGruposIso.TableNewRow, AddressOf GruposIso_TableNewRow
            LlenarRejilla(dwGruposIso, mGruposIso)

        End Set
        Get
            Return mGruposIso
        End Get
    End Property

   
    Public Property GrupoIsoCentral() As AQTDataSet.RK_IsopRow
        Set(ByVal value As AQTDataSet.RK_IsopRow)
            mGrupoCentral = value
            ' Binding the single row lets the central-group controls edit it directly.
            Me.RKIsopBindingSource.DataSource = mGrupoCentral
        End Set
        Get
            Return mGrupoCentral
        End Get
    End Property

    Private Sub dwGruposIso_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwGruposIso.DefaultValuesNeeded
        If e.Row.IsNewRow = True Then
            ' Prefills the grid's placeholder row with the open scenario before the user types.
            e.Row.Cells("codEscenario").Value = My.Forms.Main.AqtData.praCodEscenario

            End If


    End Sub

    ' Un grupo nuevo es del escenario abierto y se numera a partir del mayor.
    Private Sub GruposIso_TableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        e.Row("CodEscenario") = My.Forms.Main.AqtData.praCodEscenario
        ' Takes the highest current NGrupo plus one. With groups 1, 2 and 5 the new one is 6, and
        ' an empty table gives 1.
        e.Row("NGrupo") = mGruposIso.Select().Select(Function(r) CInt(r("NGrupo"))).DefaultIfEmpty(0).Max + 1
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' If the grid check fails, the dialog stays open and no rows are removed.
        If Not ConfirmarRejillas(dwGruposIso) Then Exit Sub
        'una fila añadida sin coeficiente no es un grupo
        For Each Vacia As DataRow In mGruposIso.Select("CoefRestr is null", "", DataViewRowState.Added)
            ' Deleting an Added row drops it from the table outright, and Select returned an
            ' array, so deleting inside the loop is fine.
            Vacia.Delete()
        Next
        ' Setting DialogResult on a modal form closes it with OK.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
