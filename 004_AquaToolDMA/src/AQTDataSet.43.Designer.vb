Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAuxTipoDatoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAuxTipoDato As TAuxTipoDatoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemTipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAuxTipoDato.CodElemTipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodElemTipo' de la tabla 'TAuxTipoDato' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAuxTipoDato.CodElemTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NombreElemTipo() As String
            Get
                If Me.IsNombreElemTipoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTAuxTipoDato.NombreElemTipoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTAuxTipoDato.NombreElemTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoDatoNull() As Boolean
            Return Me.IsNull(Me.tableTAuxTipoDato.TipoDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoDatoNull()
            Me(Me.tableTAuxTipoDato.TipoDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodElemTipoNull() As Boolean
            Return Me.IsNull(Me.tableTAuxTipoDato.CodElemTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodElemTipoNull()
            Me(Me.tableTAuxTipoDato.CodElemTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombreElemTipoNull() As Boolean
            Return Me.IsNull(Me.tableTAuxTipoDato.NombreElemTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombreElemTipoNull()
            Me(Me.tableTAuxTipoDato.NombreElemTipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TomaDemandaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTomaDemanda As TomaDemandaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTomaDemanda = CType(Me.Table,TomaDemandaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pElemRetorno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.pElemRetornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pElemRetorno' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.pElemRetornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCoefRetorno() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.pCoefRetornoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCoefRetorno' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.pCoefRetornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCoefConsumo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.pCoefConsumoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCoefConsumo' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.pCoefConsumoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCotaToma() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.pCotaTomaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCotaToma' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.pCotaTomaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtDotAnual() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.gtDotAnualColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtDotAnual' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.gtDotAnualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtNPrioridad() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.gtNPrioridadColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtNPrioridad' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.gtNPrioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtIndAlarma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.gtIndAlarmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtIndAlarma' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.gtIndAlarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtQAnualMensual() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.gtQAnualMensualColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtQAnualMensual' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.gtQAnualMensualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodElemento() As Integer
            Get
                Return CType(Me(Me.tableTomaDemanda.CodElementoColumn),Integer)
            End Get
            Set
                Me(Me.tableTomaDemanda.CodElementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEscenario() As Integer
            Get
                Return CType(Me(Me.tableTomaDemanda.CodEscenarioColumn),Integer)
            End Get
            Set
                Me(Me.tableTomaDemanda.CodEscenarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RKCoefRestr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.RKCoefRestrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RKCoefRestr' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.RKCoefRestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtIndCosteFlujo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.gtIndCosteFlujoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtIndCosteFlujo' de la tabla 'TomaDemanda' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.gtIndCosteFlujoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aNivelFallo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTomaDemanda.aNivelFalloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aNivelFallo' de la tabla 'TomaDemanda' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTomaDemanda.aNivelFalloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspElemRetornoNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.pElemRetornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpElemRetornoNull()
            Me(Me.tableTomaDemanda.pElemRetornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCoefRetornoNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.pCoefRetornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCoefRetornoNull()
            Me(Me.tableTomaDemanda.pCoefRetornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCoefConsumoNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.pCoefConsumoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCoefConsumoNull()
            Me(Me.tableTomaDemanda.pCoefConsumoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspCotaTomaNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.pCotaTomaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpCotaTomaNull()
            Me(Me.tableTomaDemanda.pCotaTomaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtDotAnualNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.gtDotAnualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtDotAnualNull()
            Me(Me.tableTomaDemanda.gtDotAnualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtNPrioridadNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.gtNPrioridadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtNPrioridadNull()
            Me(Me.tableTomaDemanda.gtNPrioridadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtIndAlarmaNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.gtIndAlarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtIndAlarmaNull()
            Me(Me.tableTomaDemanda.gtIndAlarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtQAnualMensualNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.gtQAnualMensualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtQAnualMensualNull()
            Me(Me.tableTomaDemanda.gtQAnualMensualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRKCoefRestrNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.RKCoefRestrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRKCoefRestrNull()
            Me(Me.tableTomaDemanda.RKCoefRestrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgtIndCosteFlujoNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.gtIndCosteFlujoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgtIndCosteFlujoNull()
            Me(Me.tableTomaDemanda.gtIndCosteFlujoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaNivelFalloNull() As Boolean
            Return Me.IsNull(Me.tableTomaDemanda.aNivelFalloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaNivelFalloNull()
            Me(Me.tableTomaDemanda.aNivelFalloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmbalsesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmbalses As EmbalsesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmbalses = CType(Me.Table,EmbalsesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pQMaxSueltas() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pQMaxSueltasColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pQMaxSueltas' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pQMaxSueltasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pNVertidos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pNVertidosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pNVertidos' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pNVertidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pCodAcuifInfilt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pCodAcuifInfiltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pCodAcuifInfilt' de la tabla 'Embalses' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pCodAcuifInfiltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pAccElemInfilt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pAccElemInfiltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pAccElemInfilt' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pAccElemInfiltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pInfCoefA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pInfCoefAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pInfCoefA' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pInfCoefAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pInfCoefB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pInfCoefBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pInfCoefB' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pInfCoefBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pInfCoefC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.pInfCoefCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pInfCoefC' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.pInfCoefCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gtNPrioridad() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.gtNPrioridadColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gtNPrioridad' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.gtNPrioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aVInicial() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.aVInicialColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aVInicial' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.aVInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CTApoHMA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmbalses.CTApoHMAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTApoHMA' de la tabla 'Embalses' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbalses.CTApoHMAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
