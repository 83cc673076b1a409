Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DemandaConsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGC2A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGC2AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGC2A' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGC2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGC1A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGC1AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGC1A' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGC1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGFAFA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGFAFAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGFAFA' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGFAFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGFAFM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGFAFMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGFAFM' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGFAFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGFM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGFMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGFM' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtQMaxBombeo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.gtQMaxBombeoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtQMaxBombeo' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.gtQMaxBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtCodDTM() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.gtCodDTMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtCodDTM' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.gtCodDTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtValUmbPC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.gtValUmbPCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtValUmbPC' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.gtValUmbPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableDemandaCons.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableDemandaCons.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableDemandaCons.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableDemandaCons.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pAcuBombeo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.pAcuBombeoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pAcuBombeo' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.pAcuBombeoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pAcuRecarga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.pAcuRecargaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pAcuRecarga' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.pAcuRecargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKCoefRestr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.RKCoefRestrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKCoefRestr' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.RKCoefRestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGCUm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGCUmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGCUm' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGCUmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aGCU10a() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.aGCU10aColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aGCU10a' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.aGCU10aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_N1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_N1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_N1' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_N2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_N2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_N2' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_N3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_N3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_N3' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_ElemRetorno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_ElemRetornoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_ElemRetorno' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_ElemRetornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_CoefRetorno() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_CoefRetornoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_CoefRetorno' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_CoefRetornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_NPrioridad() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_NPrioridadColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_NPrioridad' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_NPrioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtIndAlarma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.gtIndAlarmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtIndAlarma' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.gtIndAlarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_NivDemBom() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_NivDemBomColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_NivDemBom' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_NivDemBomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP_NpriBom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDemandaCons.OP_NpriBomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OP_NpriBom' de la tabla 'DemandaCons' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDemandaCons.OP_NpriBomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspAccElemBombeoNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.pAccElemBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpAccElemBombeoNull()
            Me(Me.tableDemandaCons.pAccElemBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspParContBombeoNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.pParContBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpParContBombeoNull()
            Me(Me.tableDemandaCons.pParContBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspAccElemRecargaNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.pAccElemRecargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpAccElemRecargaNull()
            Me(Me.tableDemandaCons.pAccElemRecargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGC10ANull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGC10AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGC10ANull()
            Me(Me.tableDemandaCons.aGC10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGC2ANull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGC2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGC2ANull()
            Me(Me.tableDemandaCons.aGC2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGC1ANull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGC1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGC1ANull()
            Me(Me.tableDemandaCons.aGC1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGFAFANull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGFAFAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGFAFANull()
            Me(Me.tableDemandaCons.aGFAFAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGFAFMNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGFAFMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGFAFMNull()
            Me(Me.tableDemandaCons.aGFAFMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGFMNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGFMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGFMNull()
            Me(Me.tableDemandaCons.aGFMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtQMaxBombeoNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.gtQMaxBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtQMaxBombeoNull()
            Me(Me.tableDemandaCons.gtQMaxBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtCodDTMNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.gtCodDTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtCodDTMNull()
            Me(Me.tableDemandaCons.gtCodDTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtValUmbPCNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.gtValUmbPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtValUmbPCNull()
            Me(Me.tableDemandaCons.gtValUmbPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspAcuBombeoNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.pAcuBombeoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpAcuBombeoNull()
            Me(Me.tableDemandaCons.pAcuBombeoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspAcuRecargaNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.pAcuRecargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpAcuRecargaNull()
            Me(Me.tableDemandaCons.pAcuRecargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRKCoefRestrNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.RKCoefRestrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRKCoefRestrNull()
            Me(Me.tableDemandaCons.RKCoefRestrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGCUmNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGCUmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGCUmNull()
            Me(Me.tableDemandaCons.aGCUmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaGCU10aNull() As Boolean
            Return Me.IsNull(Me.tableDemandaCons.aGCU10aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaGCU10aNull()
            Me(Me.tableDemandaCons.aGCU10aColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
