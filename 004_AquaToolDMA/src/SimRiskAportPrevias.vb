Public Class SimRiskAportPrevias
    ''' <summary>
    ''' Holds one row per contribution element with its values for the two previous months;
    ''' InicializarValores fills it and binds it, and UpdateVolumenesEmbalses reads it back, so that
    ''' method depends on the first having run.
    ''' </summary>
    Dim ds As New AQTDataSet.SimRiskAporPreviasDataTable
    Private mAño As Integer
    Private mMes As Integer
    Private mAportaciones As AQTDataSet.TAuxEscElemDataTable
    Private mVolumenes As AQTDataSet.TAuxMensualHistorDataTable

    Public Property Año() As Integer
        Get
            Return mAño
        End Get
        Set(ByVal value As Integer)
            mAño = value
        End Set
    End Property

    Public Property Mes() As Integer
        Get
            Return mMes
        End Get
        Set(ByVal value As Integer)
            mMes = value
        End Set
    End Property

    Public Property Aportaciones() As AQTDataSet.TAuxEscElemDataTable
        Get
            Return mAportaciones
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
            mAportaciones = value
        End Set
    End Property

    Public Property Volumenes() As AQTDataSet.TAuxMensualHistorDataTable
        Get
            Return mVolumenes
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualHistorDataTable)
            mVolumenes = value
        End Set
    End Property

    ''' <summary>
    ''' Año, Mes, Aportaciones and Volumenes must all be set before this call. Each call appends one
    ''' row per element of Aportaciones to ds, and nothing here clears ds first.
    ''' </summary>
    Public Sub InicializarValores()

        Dim Vol1 As Single
        Dim Vol2 As Single
        Dim MesPrevio1 As Integer
        Dim MesPrevio2 As Integer
        Dim AñoPrevio1 As Integer
        Dim AñoPrevio2 As Integer

        AñoPrevio1 = mAño
        AñoPrevio2 = mAño
        MesPrevio1 = mMes
        MesPrevio2 = mMes

        ' Works out the two previous (year, month) pairs with a wrap across January. For Mes=1 in
        ' 2000 this gives 12/1999 and 11/1999; for Mes=2 it gives 1/2000 and 12/1999; for Mes=5 it
        ' gives 4/2000 and 3/2000.
        If mMes = 1 Then
            MesPrevio1 = 12
            MesPrevio2 = 11
            AñoPrevio1 = AñoPrevio1 - 1
            AñoPrevio2 = AñoPrevio2 - 1
        ElseIf mMes = 2 Then
            MesPrevio2 = 12
            AñoPrevio2 = AñoPrevio2 - 1
            MesPrevio1 = MesPrevio1 - 1
        Else
            MesPrevio1 = MesPrevio1 - 1
            MesPrevio2 = MesPrevio2 - 2
        End If

        For Each row As AQTDataSet.TAuxEscElemRow In mAportaciones

            '1.Lleno las tablas con los valores de los dos meses anteriores de las aportaciones

            mVolumenes.DefaultView.RowFilter = "CodElemento=" & row.CodElemento & _
                               " and annio=" & AñoPrevio1 & _
                               " and Mes=" & MesPrevio1

            ' Reads only the first row matching element, year and month, so any later duplicates
            ' are ignored. A month with no history row shows as 0.
            If (mVolumenes.DefaultView.Count > 0) Then
                Vol1 = mVolumenes.DefaultView(0).Row.Item("Valor")
            Else
                Vol1 = 0

            End If
            ' Replaces the previous filter on the shared DefaultView. After the loop the view is
            ' still filtered on the last element and the second month.
            mVolumenes.DefaultView.RowFilter = "CodElemento=" & row.CodElemento & _
                                               " and annio=" & AñoPrevio2 & _
                                               " and Mes=" & MesPrevio2

            If (mVolumenes.DefaultView.Count > 0) Then
                Vol2 = mVolumenes.DefaultView(0).Row.Item("Valor")
            Else
                Vol2 = 0

            End If
            ' The new row holds the scenario and element codes converted to strings, the element
            ' name, then the value for one month back and the value for two months back.
            ds.AddSimRiskAporPreviasRow(CType(row.CodEscenario, String), _
                                        CType(row.CodElemento, String), _
                                        row.NomElem, _
                                        Vol1, _
                                        Vol2)
        Next
        ' Binding ds lets the values be edited before they are written back.
        SimRiskAporPreviasBindingSource.DataSource = ds

    End Sub

    ''' <summary>
    ''' Writes the possibly edited values in ds back into Volumenes, using the same month arithmetic
    ''' as InicializarValores so each value returns to the month it came from.
    ''' </summary>
    Public Sub UpdateVolumenesEmbalses()

        Dim rowCompartimento As AQTDataSet.TAuxMensualHistorRow
        Dim MesPrevio1 As Integer
        Dim MesPrevio2 As Integer
        Dim AñoPrevio1 As Integer
        Dim AñoPrevio2 As Integer

        AñoPrevio1 = mAño
        AñoPrevio2 = mAño
        MesPrevio1 = mMes
        MesPrevio2 = mMes

        ' Must stay identical to the calculation in InicializarValores. Otherwise values would be
        ' written to different months than the ones they were read from.
        If mMes = 1 Then
            MesPrevio1 = 12
            MesPrevio2 = 11
            AñoPrevio1 = AñoPrevio1 - 1
            AñoPrevio2 = AñoPrevio2 - 1
        ElseIf mMes = 2 Then
            MesPrevio2 = 12
            AñoPrevio2 = AñoPrevio2 - 1
            MesPrevio1 = MesPrevio1 - 1
        Else
            MesPrevio1 = MesPrevio1 - 1
            MesPrevio2 = MesPrevio2 - 2
        End If
        For Each row As AQTDataSet.SimRiskAporPreviasRow In ds
            mVolumenes.DefaultView.RowFilter = "CodElemento=" & row.CodElemento & _
                                               " and annio=" & AñoPrevio1 & _
                                               " and Mes=" & MesPrevio1

            ' When a row exists, only the first match gets the new Valor. When none exists, a row
            ' is added for that year, month, element and scenario, with the fixed value 202 passed
            ' in its fourth argument.
            If (mVolumenes.DefaultView.Count > 0) Then
                rowCompartimento = mVolumenes.DefaultView(0).Row
                rowCompartimento.Valor = row.Valort1
            Else
                mVolumenes.AddTAuxMensualHistorRow(AñoPrevio1, MesPrevio1, row.Valort1, 202, row.CodElemento, row.CodEscenario)

            End If
            mVolumenes.DefaultView.RowFilter = "CodElemento=" & row.CodElemento & _
                                                " and annio=" & AñoPrevio2 & _
                                                " and Mes=" & MesPrevio2

            ' Same update-or-add step for the month two back, using Valort2.
            If (mVolumenes.DefaultView.Count > 0) Then
                rowCompartimento = mVolumenes.DefaultView(0).Row
                rowCompartimento.Valor = row.Valort2
            Else
                mVolumenes.AddTAuxMensualHistorRow(AñoPrevio2, MesPrevio2, row.Valort2, 202, row.CodElemento, row.CodEscenario)

            End If
        Next

    End Sub


End Class
