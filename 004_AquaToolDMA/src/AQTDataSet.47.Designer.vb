Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MC_DGEmbalsesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimulaFlujoSedimentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.SimulaFlujoSedimentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SimulaFlujoSedimentos' de la tabla 'MC_DGEmbalses' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.SimulaFlujoSedimentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intTpoCalculo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.intTpoCalculoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'intTpoCalculo' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.intTpoCalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssrEpilimnionNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.srEpilimnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsrEpilimnionNull()
            Me(Me.tableMC_DGEmbalses.srEpilimnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssrHipolimnionNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.srHipolimnionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsrHipolimnionNull()
            Me(Me.tableMC_DGEmbalses.srHipolimnionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsresParcialesNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.resParcialesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetresParcialesNull()
            Me(Me.tableMC_DGEmbalses.resParcialesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdispEpiHipoNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.dispEpiHipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdispEpiHipoNull()
            Me(Me.tableMC_DGEmbalses.dispEpiHipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCurvaDispNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.NumCurvaDispColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCurvaDispNull()
            Me(Me.tableMC_DGEmbalses.NumCurvaDispColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfracEpiVIniNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.fracEpiVIniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfracEpiVIniNull()
            Me(Me.tableMC_DGEmbalses.fracEpiVIniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfracQentEpiNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.fracQentEpiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfracQentEpiNull()
            Me(Me.tableMC_DGEmbalses.fracQentEpiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsncQentEpiNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.ncQentEpiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetncQentEpiNull()
            Me(Me.tableMC_DGEmbalses.ncQentEpiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfracQsalEpiNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.fracQsalEpiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfracQsalEpiNull()
            Me(Me.tableMC_DGEmbalses.fracQsalEpiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsncQsalEpiNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.ncQsalEpiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetncQsalEpiNull()
            Me(Me.tableMC_DGEmbalses.ncQsalEpiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvalTermoclinaNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.valTermoclinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvalTermoclinaNull()
            Me(Me.tableMC_DGEmbalses.valTermoclinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsncTermoclinaNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.ncTermoclinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetncTermoclinaNull()
            Me(Me.tableMC_DGEmbalses.ncTermoclinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSimulaFlujoSedimentosNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.SimulaFlujoSedimentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSimulaFlujoSedimentosNull()
            Me(Me.tableMC_DGEmbalses.SimulaFlujoSedimentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintTpoCalculoNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGEmbalses.intTpoCalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintTpoCalculoNull()
            Me(Me.tableMC_DGEmbalses.intTpoCalculoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MC_OxigenoDisueltoRow
        Inherits Global.System.Data.DataRow
        
        Private tableMC_OxigenoDisuelto As MC_OxigenoDisueltoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMC_OxigenoDisuelto = CType(Me.Table,MC_OxigenoDisueltoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtCodOrigen() As Integer
            Get
                Return CType(Me(Me.tableMC_OxigenoDisuelto.gtCodOrigenColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.gtCodOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteReairKA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteReairKAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteReairKA' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteReairKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteDegrMatOrgKd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteDegrMatOrgKdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteDegrMatOrgKd' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteDegrMatOrgKdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteSedimMatOrgVsd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteSedimMatOrgVsdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteSedimMatOrgVsd' de la tabla 'MC_OxigenoDisuelto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteSedimMatOrgVsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteDegrNitOrgKnoa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteDegrNitOrgKnoaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteDegrNitOrgKnoa' de la tabla 'MC_OxigenoDisuelto' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteDegrNitOrgKnoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VelSedimNitOrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.VelSedimNitOrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VelSedimNitOrg' de la tabla 'MC_OxigenoDisuelto' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.VelSedimNitOrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteNitrifAmo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteNitrifAmoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteNitrifAmo' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteNitrifAmoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteDesnitrif() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteDesnitrifColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteDesnitrif' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteDesnitrifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CtteRespirFito() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.CtteRespirFitoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CtteRespirFito' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.CtteRespirFitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VelSedimFito() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.VelSedimFitoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VelSedimFito' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.VelSedimFitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctteDegrFosOrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ctteDegrFosOrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctteDegrFosOrg' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ctteDegrFosOrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property velSedimFosOrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.velSedimFosOrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'velSedimFosOrg' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.velSedimFosOrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property radiacMedia() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.radiacMediaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'radiacMedia' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.radiacMediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncVariacRadAtm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ncVariacRadAtmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ncVariacRadAtm' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ncVariacRadAtmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fotoperiodo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.FotoperiodoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fotoperiodo' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.FotoperiodoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncVariacFotop() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ncVariacFotopColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ncVariacFotop' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ncVariacFotopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property velocViento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.velocVientoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'velocViento' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.velocVientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncVariacVelocVto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.ncVariacVelocVtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ncVariacVelocVto' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.ncVariacVelocVtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Isat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.IsatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Isat' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.IsatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ke() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.KeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ke' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.KeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlfaFit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_OxigenoDisuelto.AlfaFitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlfaFit' de la tabla 'MC_OxigenoDisuelto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_OxigenoDisuelto.AlfaFitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
