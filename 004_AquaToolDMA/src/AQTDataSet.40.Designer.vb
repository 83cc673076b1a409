Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BombeosAdicRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtQMaxBombeo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.gtQMaxBombeoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtQMaxBombeo' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.gtQMaxBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtValUmbPC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.gtValUmbPCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtValUmbPC' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.gtValUmbPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtNPrioridad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.gtNPrioridadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtNPrioridad' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.gtNPrioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtNivelSumMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.gtNivelSumMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtNivelSumMax' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.gtNivelSumMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCodAcuifBombeo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.pCodAcuifBombeoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCodAcuifBombeo' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.pCodAcuifBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableBombeosAdic.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableBombeosAdic.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableBombeosAdic.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableBombeosAdic.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pAccElemBombeo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.pAccElemBombeoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pAccElemBombeo' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.pAccElemBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pParContBombeo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBombeosAdic.pParContBombeoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pParContBombeo' de la tabla 'BombeosAdic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBombeosAdic.pParContBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtQMaxBombeoNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.gtQMaxBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtQMaxBombeoNull()
            Me(Me.tableBombeosAdic.gtQMaxBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtValUmbPCNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.gtValUmbPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtValUmbPCNull()
            Me(Me.tableBombeosAdic.gtValUmbPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtNPrioridadNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.gtNPrioridadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtNPrioridadNull()
            Me(Me.tableBombeosAdic.gtNPrioridadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtNivelSumMaxNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.gtNivelSumMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtNivelSumMaxNull()
            Me(Me.tableBombeosAdic.gtNivelSumMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCodAcuifBombeoNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.pCodAcuifBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCodAcuifBombeoNull()
            Me(Me.tableBombeosAdic.pCodAcuifBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspAccElemBombeoNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.pAccElemBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpAccElemBombeoNull()
            Me(Me.tableBombeosAdic.pAccElemBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspParContBombeoNull() As Boolean
            Return Me.IsNull(Me.tableBombeosAdic.pParContBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpParContBombeoNull()
            Me(Me.tableBombeosAdic.pParContBombeoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CentralHidroRow
        Inherits Global.System.Data.DataRow
        
        Private tableCentralHidro As CentralHidroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCentralHidro = CType(Me.Table,CentralHidroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pQMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.pQMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pQMax' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.pQMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pQMinTurb() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.pQMinTurbColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pQMinTurb' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.pQMinTurbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCoefEnergia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.pCoefEnergiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCoefEnergia' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.pCoefEnergiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCMinTurb() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.pCMinTurbColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCMinTurb' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.pCMinTurbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCodEmbalsePie() As String
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.pCodEmbalsePieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCodEmbalsePie' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.pCodEmbalsePieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSBCBC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.PSBCBCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PSBCBC' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.PSBCBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtNPrioridad() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.gtNPrioridadColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtNPrioridad' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.gtNPrioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtIndAlarma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.gtIndAlarmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtIndAlarma' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.gtIndAlarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableCentralHidro.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableCentralHidro.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableCentralHidro.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableCentralHidro.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKCoefRestr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCentralHidro.RKCoefRestrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKCoefRestr' de la tabla 'CentralHidro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCentralHidro.RKCoefRestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspQMaxNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.pQMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpQMaxNull()
            Me(Me.tableCentralHidro.pQMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspQMinTurbNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.pQMinTurbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpQMinTurbNull()
            Me(Me.tableCentralHidro.pQMinTurbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCoefEnergiaNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.pCoefEnergiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCoefEnergiaNull()
            Me(Me.tableCentralHidro.pCoefEnergiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCMinTurbNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.pCMinTurbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCMinTurbNull()
            Me(Me.tableCentralHidro.pCMinTurbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCodEmbalsePieNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.pCodEmbalsePieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCodEmbalsePieNull()
            Me(Me.tableCentralHidro.pCodEmbalsePieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPSBCBCNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.PSBCBCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPSBCBCNull()
            Me(Me.tableCentralHidro.PSBCBCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtNPrioridadNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.gtNPrioridadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtNPrioridadNull()
            Me(Me.tableCentralHidro.gtNPrioridadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtIndAlarmaNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.gtIndAlarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtIndAlarmaNull()
            Me(Me.tableCentralHidro.gtIndAlarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRKCoefRestrNull() As Boolean
            Return Me.IsNull(Me.tableCentralHidro.RKCoefRestrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRKCoefRestrNull()
            Me(Me.tableCentralHidro.RKCoefRestrColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DemandaConsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDemandaCons As DemandaConsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDemandaCons = CType(Me.Table,DemandaConsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pAccElemBombeo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.pAccElemBombeoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pAccElemBombeo' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.pAccElemBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pParContBombeo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.pParContBombeoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pParContBombeo' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.pParContBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pAccElemRecarga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.pAccElemRecargaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pAccElemRecarga' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.pAccElemRecargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGC10A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGC10AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGC10A' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGC10AColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
