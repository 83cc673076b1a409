''' <summary>
''' Builds a bound list holding one starting volume per element and writes edited volumes back into
''' the monthly history table. Embalses and Volumenes must be set before
''' InicializarVolumenesEmbalses, and that method must run before UpdateVolumenesEmbalses, which
''' walks the rows it filled. Both methods reuse the RowFilter of the history table's DefaultView,
''' so that view stays filtered on the last element handled.
''' </summary>
Public Class SimRiskVolInicialesEmbalses
    Private ds As New AquaToolDMA.AQTDataSet.SimRiskVolIniEmbalsesDataTable
    Private mEmbalses As AQTDataSet.TAuxEscElemDataTable
    Dim mVolumenes As AQTDataSet.TAuxMensualHistorDataTable

    Public Property Embalses() As AQTDataSet.TAuxEscElemDataTable
        Get
            Return mEmbalses
        End Get
        Set(ByVal Value As AQTDataSet.TAuxEscElemDataTable)
            mEmbalses = Value
            ' Elements whose CodElemento is zero or below are never given a volume row, because
            ' InicializarVolumenesEmbalses walks this filtered view.
            mEmbalses.DefaultView.RowFilter = "CodElemento>0"
        End Set
    End Property
    Public Property Volumenes() As AQTDataSet.TAuxMensualHistorDataTable
        Get
            Return mVolumenes
        End Get
        Set(ByVal Value As AQTDataSet.TAuxMensualHistorDataTable)
            mVolumenes = Value
        End Set
    End Property

    Public Sub InicializarVolumenesEmbalses()

        For Each drv As DataRowView In mEmbalses.DefaultView
            Dim row As AQTDataSet.TAuxEscElemRow = drv.Row
            mVolumenes.DefaultView.RowFilter = "CodElemento=" & row.CodElemento
            ' If an element has several history rows, only the first in view order is used. An
            ' element with no history row starts at 0.
            If mVolumenes.DefaultView.Count > 0 Then
                ds.AddSimRiskVolIniEmbalsesRow(row.CodEscenario, row.CodElemento, row.NomElem, CType(mVolumenes.DefaultView(0).Row.Item("Valor"), Single))
            Else
                ds.AddSimRiskVolIniEmbalsesRow(row.CodEscenario, row.CodElemento, row.NomElem, 0)
            End If
        Next
        ' The binding is set after the table is filled.
        SimRiskVolIniEmbalsesBindingSource.DataSource = ds
    End Sub
    Public Sub UpdateVolumenesEmbalses(ByVal anio As Integer, ByVal mes As Integer)
        For Each row As AquaToolDMA.AQTDataSet.SimRiskVolIniEmbalsesRow In ds
            mVolumenes.DefaultView.RowFilter = "CodElemento=" & row.CodElemento
            If mVolumenes.DefaultView.Count > 0 Then
                Dim row2 As AquaToolDMA.AQTDataSet.TAuxMensualHistorRow = mVolumenes.DefaultView(0).Row()
                ' The matching row is edited in place, so anio and mes only matter when a new row
                ' is added.
                row2.Valor = row.VolIni
            Else
                mVolumenes.AddTAuxMensualHistorRow(anio, mes, row.VolIni, 201, row.CodElemento, row.CodEscenario)
            End If
        Next
    End Sub

End Class
