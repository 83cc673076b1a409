Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RK_IsopRow
        Inherits Global.System.Data.DataRow
        
        Private tableRK_Isop As RK_IsopDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableRK_Isop.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableRK_Isop.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGrupo() As Integer
            Get
                Return CType(Me(Me.tableRK_Isop.NGrupoColumn),Integer)
            End Get
            Set
                Me(Me.tableRK_Isop.NGrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoefRestr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRK_Isop.CoefRestrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CoefRestr' de la tabla 'RK_Isop' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRK_Isop.CoefRestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoefRestrNull() As Boolean
            Return Me.IsNull(Me.tableRK_Isop.CoefRestrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoefRestrNull()
            Me(Me.tableRK_Isop.CoefRestrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MCTX_ConcentracionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMCTX_Concentraciones As MCTX_ConcentracionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMCTX_Concentraciones = CType(Me.Table,MCTX_ConcentracionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMCTX_Concentraciones.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_Concentraciones.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableMCTX_Concentraciones.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_Concentraciones.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdCont() As Integer
            Get
                Return CType(Me(Me.tableMCTX_Concentraciones.IdContColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_Concentraciones.IdContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_Concentraciones.ValorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'MCTX_Concentraciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_Concentraciones.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_Concentraciones.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableMCTX_Concentraciones.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MCTX_DatosGeneralesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMCTX_DatosGenerales As MCTX_DatosGeneralesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMCTX_DatosGenerales = CType(Me.Table,MCTX_DatosGeneralesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMCTX_DatosGenerales.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_DatosGenerales.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCont() As Integer
            Get
                Return CType(Me(Me.tableMCTX_DatosGenerales.idContColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_DatosGenerales.idContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_DatosGenerales.ValorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Valor' de la tabla 'MCTX_DatosGenerales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_DatosGenerales.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NombreContaminante() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_DatosGenerales.NombreContaminanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreContaminante' de la tabla 'MCTX_DatosGenerales' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_DatosGenerales.NombreContaminanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_DatosGenerales.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValorNull()
            Me(Me.tableMCTX_DatosGenerales.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombreContaminanteNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_DatosGenerales.NombreContaminanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombreContaminanteNull()
            Me(Me.tableMCTX_DatosGenerales.NombreContaminanteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MCTX_SolidosSuspRow
        Inherits Global.System.Data.DataRow
        
        Private tableMCTX_SolidosSusp As MCTX_SolidosSuspDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMCTX_SolidosSusp = CType(Me.Table,MCTX_SolidosSuspDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMCTX_SolidosSusp.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableMCTX_SolidosSusp.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxVlcSedim() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_SolidosSusp.TxVlcSedimColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TxVlcSedim' de la tabla 'MCTX_SolidosSusp' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.TxVlcSedimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxVlcResusp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_SolidosSusp.TxVlcResuspColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TxVlcResusp' de la tabla 'MCTX_SolidosSusp' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.TxVlcResuspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxVlcCompac() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_SolidosSusp.TxVlcCompacColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TxVlcCompac' de la tabla 'MCTX_SolidosSusp' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.TxVlcCompacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXDensSedim() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_SolidosSusp.TXDensSedimColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TXDensSedim' de la tabla 'MCTX_SolidosSusp' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.TXDensSedimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxPorosSedim() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_SolidosSusp.TxPorosSedimColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TxPorosSedim' de la tabla 'MCTX_SolidosSusp' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.TxPorosSedimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxAltSedim() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_SolidosSusp.TxAltSedimColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TxAltSedim' de la tabla 'MCTX_SolidosSusp' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_SolidosSusp.TxAltSedimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTxVlcSedimNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_SolidosSusp.TxVlcSedimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTxVlcSedimNull()
            Me(Me.tableMCTX_SolidosSusp.TxVlcSedimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTxVlcResuspNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_SolidosSusp.TxVlcResuspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTxVlcResuspNull()
            Me(Me.tableMCTX_SolidosSusp.TxVlcResuspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTxVlcCompacNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_SolidosSusp.TxVlcCompacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTxVlcCompacNull()
            Me(Me.tableMCTX_SolidosSusp.TxVlcCompacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXDensSedimNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_SolidosSusp.TXDensSedimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXDensSedimNull()
            Me(Me.tableMCTX_SolidosSusp.TXDensSedimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTxPorosSedimNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_SolidosSusp.TxPorosSedimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTxPorosSedimNull()
            Me(Me.tableMCTX_SolidosSusp.TxPorosSedimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTxAltSedimNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_SolidosSusp.TxAltSedimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTxAltSedimNull()
            Me(Me.tableMCTX_SolidosSusp.TxAltSedimColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MCTX_ToxicosRow
        Inherits Global.System.Data.DataRow
        
        Private tableMCTX_Toxicos As MCTX_ToxicosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMCTX_Toxicos = CType(Me.Table,MCTX_ToxicosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMCTX_Toxicos.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableMCTX_Toxicos.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCont() As Integer
            Get
                Return CType(Me(Me.tableMCTX_Toxicos.idContColumn),Integer)
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.idContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CttDegrColAgua() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_Toxicos.CttDegrColAguaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CttDegrColAgua' de la tabla 'MCTX_Toxicos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.CttDegrColAguaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VlcVolatilizacion() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_Toxicos.VlcVolatilizacionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VlcVolatilizacion' de la tabla 'MCTX_Toxicos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.VlcVolatilizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VlcDifusion() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_Toxicos.VlcDifusionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VlcDifusion' de la tabla 'MCTX_Toxicos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.VlcDifusionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CttDegrSedimento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_Toxicos.CttDegrSedimentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CttDegrSedimento' de la tabla 'MCTX_Toxicos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.CttDegrSedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConcInicSedimento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMCTX_Toxicos.ConcInicSedimentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConcInicSedimento' de la tabla 'MCTX_Toxicos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCTX_Toxicos.ConcInicSedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCttDegrColAguaNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_Toxicos.CttDegrColAguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCttDegrColAguaNull()
            Me(Me.tableMCTX_Toxicos.CttDegrColAguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVlcVolatilizacionNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_Toxicos.VlcVolatilizacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVlcVolatilizacionNull()
            Me(Me.tableMCTX_Toxicos.VlcVolatilizacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVlcDifusionNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_Toxicos.VlcDifusionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVlcDifusionNull()
            Me(Me.tableMCTX_Toxicos.VlcDifusionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCttDegrSedimentoNull() As Boolean
            Return Me.IsNull(Me.tableMCTX_Toxicos.CttDegrSedimentoColumn)
        End Function
        
    End Class
    
End Class
