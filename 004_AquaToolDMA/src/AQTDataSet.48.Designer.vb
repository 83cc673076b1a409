Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAuxTiposMasasAguaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAuxTiposMasasAgua As TAuxTiposMasasAguaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoMasa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAuxTiposMasasAgua.TipoMasaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMasa' de la tabla 'TAuxTiposMasasAgua' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAuxTiposMasasAgua.TipoMasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoMasaNull() As Boolean
            Return Me.IsNull(Me.tableTAuxTiposMasasAgua.TipoMasaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoMasaNull()
            Me(Me.tableTAuxTiposMasasAgua.TipoMasaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ResulAnualRow
        Inherits Global.System.Data.DataRow
        
        Private tableResulAnual As ResulAnualDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResulAnual = CType(Me.Table,ResulAnualDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableResulAnual.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulAnual.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableResulAnual.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableResulAnual.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annio() As Short
            Get
                Return CType(Me(Me.tableResulAnual.AnnioColumn),Short)
            End Get
            Set
                Me(Me.tableResulAnual.AnnioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableResulAnual.ValorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'ResulAnual' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResulAnual.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoDato() As Integer
            Get
                Return CType(Me(Me.tableResulAnual.TipoDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulAnual.TipoDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodDato() As Integer
            Get
                Return CType(Me(Me.tableResulAnual.CodDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulAnual.CodDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableResulAnual.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableResulAnual.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ResulMensualHistorRow
        Inherits Global.System.Data.DataRow
        
        Private tableResulMensualHistor As ResulMensualHistorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResulMensualHistor = CType(Me.Table,ResulMensualHistorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableResulMensualHistor.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualHistor.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableResulMensualHistor.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualHistor.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annio() As Short
            Get
                Return CType(Me(Me.tableResulMensualHistor.AnnioColumn),Short)
            End Get
            Set
                Me(Me.tableResulMensualHistor.AnnioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mes() As Integer
            Get
                Return CType(Me(Me.tableResulMensualHistor.MesColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualHistor.MesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableResulMensualHistor.ValorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'ResulMensualHistor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResulMensualHistor.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoDato() As Integer
            Get
                Return CType(Me(Me.tableResulMensualHistor.TipoDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualHistor.TipoDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodDato() As Integer
            Get
                Return CType(Me(Me.tableResulMensualHistor.CodDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualHistor.CodDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableResulMensualHistor.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableResulMensualHistor.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ResulMensualMedioRow
        Inherits Global.System.Data.DataRow
        
        Private tableResulMensualMedio As ResulMensualMedioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResulMensualMedio = CType(Me.Table,ResulMensualMedioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableResulMensualMedio.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualMedio.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableResulMensualMedio.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualMedio.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mes() As Integer
            Get
                Return CType(Me(Me.tableResulMensualMedio.MesColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualMedio.MesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableResulMensualMedio.ValorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'ResulMensualMedio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResulMensualMedio.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoDato() As Integer
            Get
                Return CType(Me(Me.tableResulMensualMedio.TipoDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualMedio.TipoDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodDato() As Integer
            Get
                Return CType(Me(Me.tableResulMensualMedio.CodDatoColumn),Integer)
            End Get
            Set
                Me(Me.tableResulMensualMedio.CodDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableResulMensualMedio.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableResulMensualMedio.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ArchivosSimulacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableArchivosSimulacion As ArchivosSimulacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArchivosSimulacion = CType(Me.Table,ArchivosSimulacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableArchivosSimulacion.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableArchivosSimulacion.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchFis() As String
            Get
                If Me.IsArchFisNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchFisColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchFisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchEco() As String
            Get
                If Me.IsArchEcoNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchEcoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchEcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchEva() As String
            Get
                If Me.IsArchEvaNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchEvaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchEvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchCost() As String
            Get
                If Me.IsArchCostNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchCostColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchAnu() As String
            Get
                If Me.IsArchAnuNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchAnuColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchAnuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchRes() As String
            Get
                If Me.IsArchResNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchResColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchIGR() As String
            Get
                If Me.IsArchIGRNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchIGRColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchIGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchBal() As String
            Get
                If Me.IsArchBalNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchBalColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchObj() As String
            Get
                If Me.IsArchObjNull Then
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableArchivosSimulacion.ArchObjColumn),String)
                End If
            End Get
            Set
                Me(Me.tableArchivosSimulacion.ArchObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesInicial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.MesInicialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MesInicial' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.MesInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndEco() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.IndEcoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IndEco' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.IndEcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndResul() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.IndResulColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IndResul' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.IndResulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndGraf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.IndGrafColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IndGraf' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.IndGrafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndBal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.IndBalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IndBal' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.IndBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndObj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.IndObjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IndObj' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.IndObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKArchSimrisk() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.RKArchSimriskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKArchSimrisk' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.RKArchSimriskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKArchGenesis() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.RKArchGenesisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKArchGenesis' de la tabla 'ArchivosSimulacion' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.RKArchGenesisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKArchBDApo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.RKArchBDApoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKArchBDApo' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.RKArchBDApoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKArchBDVol() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.RKArchBDVolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKArchBDVol' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.RKArchBDVolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKArchBDAcu() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.RKArchBDAcuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKArchBDAcu' de la tabla 'ArchivosSimulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.RKArchBDAcuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKMesInicioSimulacion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivosSimulacion.RKMesInicioSimulacionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKMesInicioSimulacion' de la tabla 'ArchivosSimulacion' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivosSimulacion.RKMesInicioSimulacionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
