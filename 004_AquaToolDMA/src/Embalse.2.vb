' Skips read-only cells in four grids by sending Tab while the grid has focus, and filters the
' bound source by CodAcu whenever the aquifer combo changes.
Imports Core = AquaToolDMA
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports AQTLibValidacionDatosDMA


Partial Public Class Embalse
    Inherits System.Windows.Forms.Form


#Region "Evento CellEnter dwGrid"

    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwVolumenMaximo.CellEnter, dwTasaEvaporacion.CellEnter, dwOxigeno.CellEnter, dwContaArbitrarios.CellEnter
        ' Tab goes only while this grid has focus, so cell entry from other causes moves nothing.
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
#End Region

#Region "Eventos Combo"
    Private Sub cmbAcuiferos_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAcuiferos.SelectedValueChanged
        Try
            If cmbAcuiferos.SelectedValue Is Nothing Then
                ' With no selection, only rows with CodAcu -1 stay.
                AccElemBindingSource.Filter = "CodAcu=-1"
            Else
                ' Selecting 5 gives "CodAcu=-1 or CodAcu=5", so rows with -1 are always kept.
                AccElemBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferos.SelectedValue
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
