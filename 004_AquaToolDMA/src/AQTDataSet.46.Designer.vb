Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MC_DGConduccionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMC_DGConducciones As MC_DGConduccionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dispersion() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.dispersionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dispersion' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.dispersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property longitud() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.longitudColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'longitud' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.longitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property difCalculo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.difCalculoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'difCalculo' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.difCalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FormHidraul() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.FormHidraulColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormHidraul' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.FormHidraulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coefHidraul() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.coefHidraulColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'coefHidraul' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.coefHidraulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anchoExpHidraul() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.anchoExpHidraulColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anchoExpHidraul' de la tabla 'MC_DGConducciones' es DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.anchoExpHidraulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pteSoCoefHidaul() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.pteSoCoefHidaulColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pteSoCoefHidaul' de la tabla 'MC_DGConducciones' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.pteSoCoefHidaulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pteTrExpHidraul() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.pteTrExpHidraulColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pteTrExpHidraul' de la tabla 'MC_DGConducciones' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.pteTrExpHidraulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property salinInicio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.salinInicioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'salinInicio' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.salinInicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property salinFinal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.salinFinalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'salinFinal' de la tabla 'MC_DGConducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.salinFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMC_DGConducciones.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_DGConducciones.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimulaContDifusa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGConducciones.SimulaContDifusaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SimulaContDifusa' de la tabla 'MC_DGConducciones' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGConducciones.SimulaContDifusaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseSimulaNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.seSimulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseSimulaNull()
            Me(Me.tableMC_DGConducciones.seSimulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsresultParcialesNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.resultParcialesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetresultParcialesNull()
            Me(Me.tableMC_DGConducciones.resultParcialesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdispersionNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.dispersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdispersionNull()
            Me(Me.tableMC_DGConducciones.dispersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslongitudNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.longitudColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlongitudNull()
            Me(Me.tableMC_DGConducciones.longitudColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdifCalculoNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.difCalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdifCalculoNull()
            Me(Me.tableMC_DGConducciones.difCalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFormHidraulNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.FormHidraulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFormHidraulNull()
            Me(Me.tableMC_DGConducciones.FormHidraulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscoefHidraulNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.coefHidraulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcoefHidraulNull()
            Me(Me.tableMC_DGConducciones.coefHidraulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsanchoExpHidraulNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.anchoExpHidraulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetanchoExpHidraulNull()
            Me(Me.tableMC_DGConducciones.anchoExpHidraulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspteSoCoefHidaulNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.pteSoCoefHidaulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpteSoCoefHidaulNull()
            Me(Me.tableMC_DGConducciones.pteSoCoefHidaulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspteTrExpHidraulNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.pteTrExpHidraulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpteTrExpHidraulNull()
            Me(Me.tableMC_DGConducciones.pteTrExpHidraulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssalinInicioNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.salinInicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsalinInicioNull()
            Me(Me.tableMC_DGConducciones.salinInicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssalinFinalNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.salinFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsalinFinalNull()
            Me(Me.tableMC_DGConducciones.salinFinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSimulaContDifusaNull() As Boolean
            Return Me.IsNull(Me.tableMC_DGConducciones.SimulaContDifusaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSimulaContDifusaNull()
            Me(Me.tableMC_DGConducciones.SimulaContDifusaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class MC_DGEmbalsesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMC_DGEmbalses As MC_DGEmbalsesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMC_DGEmbalses = CType(Me.Table,MC_DGEmbalsesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtCodOrigen() As Integer
            Get
                Return CType(Me(Me.tableMC_DGEmbalses.gtCodOrigenColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.gtCodOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property srEpilimnion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.srEpilimnionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'srEpilimnion' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.srEpilimnionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property srHipolimnion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.srHipolimnionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'srHipolimnion' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.srHipolimnionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property resParciales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.resParcialesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'resParciales' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.resParcialesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dispEpiHipo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.dispEpiHipoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dispEpiHipo' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.dispEpiHipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCurvaDisp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.NumCurvaDispColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCurvaDisp' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.NumCurvaDispColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fracEpiVIni() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.fracEpiVIniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fracEpiVIni' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.fracEpiVIniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fracQentEpi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.fracQentEpiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fracQentEpi' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.fracQentEpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncQentEpi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.ncQentEpiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ncQentEpi' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.ncQentEpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fracQsalEpi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.fracQsalEpiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fracQsalEpi' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.fracQsalEpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncQsalEpi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.ncQsalEpiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ncQsalEpi' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.ncQsalEpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valTermoclina() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.valTermoclinaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valTermoclina' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.valTermoclinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ncTermoclina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMC_DGEmbalses.ncTermoclinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ncTermoclina' de la tabla 'MC_DGEmbalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.ncTermoclinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableMC_DGEmbalses.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableMC_DGEmbalses.CodEscenarioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
