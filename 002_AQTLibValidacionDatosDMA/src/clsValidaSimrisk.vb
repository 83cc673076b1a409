Imports OleDb

Friend Class clsValidaSimrisk


    '**** Variables de clase
    Private mCL As ClaseLectura
    Private mCF As New clsFunciones
    Private miError As String                               'String de error interno de la clase
    Friend pInfoErr As TipoResultadoRevision = 0            'Indica si ha habido error
    Private msElem As String = ""                           'String auxiliar
    Private msMsgErr As String                              'mensajes 

#Region "CONSTRUCTORES"
    Friend Sub New(ByRef aClaseLectura As ClaseLectura)
        mCL = aClaseLectura
    End Sub
#End Region

#Region "FUNCIONES DE LECTURA"
    Friend Function Elemento(ByVal gfCodSig As Integer, ByVal adrElem As DataRow) As String

        ' Only types 12, 30, 40 and 100 are branched on; every element returns "".
        Select Case adrElem("CodTipoElem")      'Los distintos tipos de elemento
            Case 12
            Case 30
            Case 40
            Case 100
        End Select


        Return ""
    End Function

#End Region

#Region "FUNCIONES ESPECIALES de revisión """

    'Recibe la tabla de elementos del escenario a revisar y ejecuta la revisión
    'devuelve un String con las advertencias.
    Friend Function Escenario(ByVal adtElem As DataTable) As String

        Dim drElem As DataRow

        Escenario = ""
        ' Each row needs NomElem, CodElemento and CodTipoElem; an empty table skips the loop and
        ' returns msMsgErr unchanged.
        For Each drElem In adtElem.Rows
            ' Set before Elemento so the current row's name is at hand; a DBNull name fails
            ' conversion to String.
            msElem = drElem("NomElem")
            Elemento(drElem("CodElemento"), drElem)
        Next

        Return msMsgErr

    End Function


#End Region

#Region "Tratamiento error"
    'Devuelve el mensaje de error correspondiente al código
    Private Function MSG(ByVal cod As Integer) As String

        Dim i As Integer = cod

        Return mCF.msg(cod)

    End Function

#End Region

End Class
