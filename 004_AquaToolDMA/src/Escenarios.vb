Namespace Escenarios

    Public Interface IElemento

        ''' <summary>
        ''' Element types compared with TAuxEscElem.CodTipoElem: the aquifers whose elementary
        ''' actions are defined by the user (eigenvalue aquifer and the two rectangular aquifers).
        ''' </summary>
        Enum eTiposElemento As Integer
            Desconocido = 0
            Acuifero = Data.TipoElemento.teAcuiferoAutovalores
            ZonaSaturada = Data.TipoElemento.teAcuiferoRectangularHomogeneo1Rio
            ZonaNoSaturada = Data.TipoElemento.teAcuiferoRectangular2Rios
        End Enum

    End Interface

End Namespace
