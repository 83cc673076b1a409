Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AportacionArchivoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodDato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAportacionArchivo.CodDatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodDato' de la tabla 'AportacionArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAportacionArchivo.CodDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableAportacionArchivo.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableAportacionArchivo.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Columna() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAportacionArchivo.ColumnaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Columna' de la tabla 'AportacionArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAportacionArchivo.ColumnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodEscenarioNull() As Boolean
            Return Me.IsNull(Me.tableAportacionArchivo.CodEscenarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodEscenarioNull()
            Me(Me.tableAportacionArchivo.CodEscenarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTituloNull() As Boolean
            Return Me.IsNull(Me.tableAportacionArchivo.TituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTituloNull()
            Me(Me.tableAportacionArchivo.TituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodDatoNull() As Boolean
            Return Me.IsNull(Me.tableAportacionArchivo.CodDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodDatoNull()
            Me(Me.tableAportacionArchivo.CodDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumnaNull() As Boolean
            Return Me.IsNull(Me.tableAportacionArchivo.ColumnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumnaNull()
            Me(Me.tableAportacionArchivo.ColumnaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcuifAutovaloresRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcuifAutovalores As AcuifAutovaloresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcuifAutovalores = CType(Me.Table,AcuifAutovaloresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableAcuifAutovalores.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableAcuifAutovalores.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableAcuifAutovalores.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcuifAutovalores.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndiceAutovalor() As Integer
            Get
                Return CType(Me(Me.tableAcuifAutovalores.IndiceAutovalorColumn),Integer)
            End Get
            Set
                Me(Me.tableAcuifAutovalores.IndiceAutovalorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAcuifAutovalores.ValorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'AcuifAutovalores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcuifAutovalores.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableAcuifAutovalores.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableAcuifAutovalores.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcuifEstadoInicialRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcuifEstadoInicial As AcuifEstadoInicialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcuifEstadoInicial = CType(Me.Table,AcuifEstadoInicialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableAcuifEstadoInicial.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableAcuifEstadoInicial.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableAcuifEstadoInicial.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcuifEstadoInicial.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndiceAutovalor() As Integer
            Get
                Return CType(Me(Me.tableAcuifEstadoInicial.IndiceAutovalorColumn),Integer)
            End Get
            Set
                Me(Me.tableAcuifEstadoInicial.IndiceAutovalorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAcuifEstadoInicial.ValorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'AcuifEstadoInicial' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcuifEstadoInicial.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableAcuifEstadoInicial.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableAcuifEstadoInicial.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MC_ctmt1ordenRow
        Inherits Global.System.Data.DataRow
        
        Private tableMC_ctmt1orden As MC_ctmt1ordenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMC_ctmt1orden = CType(Me.Table,MC_ctmt1ordenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtCodOrigen() As Integer
            Get
                Return CType(Me(Me.tableMC_ctmt1orden.gtCodOrigenColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_ctmt1orden.gtCodOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codCtte() As Integer
            Get
                Return CType(Me(Me.tableMC_ctmt1orden.codCtteColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_ctmt1orden.codCtteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteDegradacion() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_ctmt1orden.ctteDegradacionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteDegradacion' de la tabla 'MC_ctmt1orden' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_ctmt1orden.ctteDegradacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property velocSediment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_ctmt1orden.velocSedimentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'velocSediment' de la tabla 'MC_ctmt1orden' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_ctmt1orden.velocSedimentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMC_ctmt1orden.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_ctmt1orden.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsctteDegradacionNull() As Boolean
            Return Me.IsNull(Me.tableMC_ctmt1orden.ctteDegradacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetctteDegradacionNull()
            Me(Me.tableMC_ctmt1orden.ctteDegradacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvelocSedimentNull() As Boolean
            Return Me.IsNull(Me.tableMC_ctmt1orden.velocSedimentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvelocSedimentNull()
            Me(Me.tableMC_ctmt1orden.velocSedimentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MC_curvasModulacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableMC_curvasModulacion As MC_curvasModulacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMC_curvasModulacion = CType(Me.Table,MC_curvasModulacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableMC_curvasModulacion.idColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomCurva() As String
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.NomCurvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NomCurva' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.NomCurvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oct() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.octColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'oct' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.octColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nov() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.novColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nov' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.novColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dic() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.dicColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dic' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.dicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ene() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.eneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ene' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.eneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property feb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.febColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feb' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.febColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.marColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mar' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.marColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.abrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'abr' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.abrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property may() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.mayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'may' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.mayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jun() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.junColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'jun' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.junColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jul() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.julColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'jul' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.julColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ago() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.agoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ago' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.agoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sep() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_curvasModulacion.sepColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sep' de la tabla 'MC_curvasModulacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.sepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMC_curvasModulacion.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_curvasModulacion.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomCurvaNull() As Boolean
            Return Me.IsNull(Me.tableMC_curvasModulacion.NomCurvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomCurvaNull()
            Me(Me.tableMC_curvasModulacion.NomCurvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoctNull() As Boolean
            Return Me.IsNull(Me.tableMC_curvasModulacion.octColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoctNull()
            Me(Me.tableMC_curvasModulacion.octColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnovNull() As Boolean
            Return Me.IsNull(Me.tableMC_curvasModulacion.novColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnovNull()
            Me(Me.tableMC_curvasModulacion.novColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
