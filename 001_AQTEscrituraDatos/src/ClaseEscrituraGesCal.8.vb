' Declares the nested record types that carry per-element data, plus a two-member enum. Most
' records pair a text field cad with the codes codEsc and codElem. Conducc and Embal share a
' common head (num, tempBase, numCurva, coefGIC, codes, vecCont1), then add their own
' water-quality groups. Retorn, Toma, Acuif and IAlarma hold only identifiers plus one array. All
' array fields start as Nothing and must be sized with ReDim before indexing.
Partial Friend Class ClaseEscrituraGesCal


    Structure Conducc
        Dim cad As String
        Dim num As Integer
        Dim tempBase As Double
        Dim numCurva As Integer
        Dim coefGIC As Double
        Dim codEsc As Integer
        Dim codElem As Integer
        ''' <summary>
        ''' Each entry is a DatCont1 pair. Assigning one Conducc to another copies only the array
        ''' reference, so both copies then write to the same elements.
        ''' </summary>
        Dim vecCont1() As DatCont1

        'CALIDAD WQ
        Dim Ka As Double
        Dim Kd As Double
        Dim Vsd As Double

        Dim Knoa As Double
        Dim VelSedNO As Double

        Dim CteNitriNH4 As Double
        Dim CteDesNitri As Double

        Dim CteCreciFito As Double
        Dim CteRespFito As Double
        Dim VelSedimFito As Double

        Dim CteDegraFosfo As Double
        Dim VelSedFosfo As Double

        Dim CteDegraFosfa As Double

        Dim CteBaseAtenuaLum As Double
        Dim RadMedia As Double
        Dim NumCurvaVTRA As Double


        Dim FotoPeriodo As Double
        Dim NumCurvaVTF As Double
        Dim IntSatLum As Double

        Dim CoefAdicBaseAtenuaLum As Double

        'DISPERSION
        Dim SeSimula As Integer
        Dim Parciales As Integer
        Dim Dispersion As Double
        Dim Longitud As Double
        Dim AX As Double
        Dim Hidraulica As Integer
        Dim CoefManningOVel As Double
        Dim AnchoSTOExpo As Double
        Dim PendSoleraOCoef As Double
        Dim PendSeccionOExp As Double

        'Salinidad
        Dim SalinidadInicial As Double
        Dim SalinidadFinal As Double

        'Tóxicos
        Public VecCTDifusa() As Double
        Public HayCTDifusa As Boolean

    End Structure
    Structure Retorn
        Dim cad As String
        Dim codEsc As Integer
        Dim num As Integer
        Dim codElem As Integer
        ''' <summary>
        ''' Toma declares the same array under the same name, so code filling either record can size
        ''' it the same way.
        ''' </summary>
        Dim ConcSal() As Double
    End Structure
    Structure Toma
        Dim cad As String
        Dim codEsc As Integer
        Dim codElem As Integer
        Dim ConcSal() As Double
        Dim num As Integer
    End Structure
    Structure Acuif
        Dim cad As String
        Public VecCTDifusa() As Double
        Public HayCTDifusa As Boolean
        Dim codEsc As Integer
        Dim codElem As Integer
        Dim num As Integer
    End Structure
    Structure Cont1Ord
        Dim cad As String
        Dim cod As Integer
        Dim CoefDeg As Double
    End Structure
    ''' <summary>
    ''' Element type for the vecCont1 arrays in both Conducc and Embal. Both fields are Double and
    ''' default to 0 in a new entry.
    ''' </summary>
    Structure DatCont1
        Dim ctDegr1Ord As Double
        Dim velSediment As Double
    End Structure

    ''' <summary>
    ''' Its first eight fields match those of Conducc by name and type. Because Embal is a separate
    ''' type, values cannot be assigned between the two records, and each shared field must be
    ''' copied one by one.
    ''' </summary>
    Structure Embal
        Dim cad As String
        Dim num As Integer
        Dim tempBase As Double
        Dim numCurva As Integer
        Dim coefGIC As Double
        Dim codEsc As Integer
        Dim codElem As Integer
        Dim vecCont1() As DatCont1

        'Calidad en embalses 

        Dim Ka As Double
        Dim VelViento As Double
        Dim NumCurvaVTVelViento As Double
        Dim Kd As Double
        Dim Vsd As Double

        Dim Knoa As Double
        Dim VelSedimNO As Double

        Dim CteNitriNH4 As Double
        Dim CteDesNitri As Double

        Dim CteCreciFito As Double
        Dim CteRespFito As Double
        Dim VelSedimFito As Double

        Dim CteDegraFosfo As Double
        Dim VelSedFosfo As Double

        Dim CteDegraFosfa As Double

        Dim CteBaseAtenuaLum As Double
        Dim RadMedia As Double
        Dim NumCurvaVTRA As Double


        Dim FotoPeriodo As Double
        Dim NumCurvaVTF As Double
        Dim IntSatLum As Double
        Dim CoefAdicBaseAtenuaLum As Double
        Dim EpiOAnul As Integer
        Dim HipoOAnul As Integer
        Dim ParciOAnul As Integer
        Dim DisperPatron As Double
        Dim NumCurvaEvoCoefDisp As Double
        Dim FraccVolIniEpi As Double
        Dim IncrementoCalculo As Double
        Dim ValMedioFraccQINEpi As Double
        Dim NumCurvaEvoTempCoefIN As Double
        Dim ValMedioFraccQOUTEpi As Double
        Dim NumCurvaEvoTempCoefOUT As Double
        Dim ValMedioHTermo As Double
        Dim NumCurvaEvoTempTermo As Double
        Public VecCTDifusa() As Double
        Public HayCTDifusa As Boolean
        ''' <summary>
        ''' Separate from condInicialHipo, so each array needs its own ReDim. One being allocated
        ''' says nothing about the other.
        ''' </summary>
        Public condInicialEpi() As Double
        Public condInicialHipo() As Double
    End Structure

    Structure IAlarma
        Dim cad As String
        Dim codEsc As Integer
        Dim codElem As Integer
        Dim vecUmbral() As Double
    End Structure
    ''' <summary>
    ''' The member values are set explicitly, so code that stores or compares them as integers
    ''' relies on 12 and 55 staying fixed. Converting any other Integer to this type gives an
    ''' unnamed value rather than an error.
    ''' </summary>
    Enum eTipoEnTramoAux
        Embalse = 12
        Conduccion = 55
    End Enum



End Class
