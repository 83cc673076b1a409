' Holds part of a typed DataSet with two typed tables. One is an aquifer table: its column and key
' setup, its row factory, the typed relays for row-change events and the schema hook used for XML
' serialization. The other is a Conducciones table: its constructors, column accessors, typed add,
' find and remove helpers, and the step that rebinds its column fields. A new table sets its name
' and then runs InitClass between BeginInit and EndInit. The deserialization constructor and Clone
' instead call InitVars, which looks up the existing columns by name and points the private column
' fields at them. Each row-change override calls the base DataTable handler first and then raises
' its typed event only when a handler is attached.
Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcuiferosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcuiferosRow)
        
        ''' <summary>
        ''' Builds the aquifer table's schema in place: it creates each column, appends it to the
        ''' base Columns collection and then adds the key constraint. The order of the Columns.Add
        ''' calls sets the column ordinals (CodElemento is 0, AlfaRio is 13), and positional access
        ''' such as ItemArray depends on that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column keeps its own field, so the typed accessors avoid a lookup by name. The
            ' integer codes use Integer and the numeric parameters use Single, so a value assigned
            ' to a cell is converted to that type or rejected.
            Me.columnCodElemento = New Global.System.Data.DataColumn("CodElemento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodElemento)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnpAlfa = New Global.System.Data.DataColumn("pAlfa", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpAlfa)
            Me.columngtValUmbPC = New Global.System.Data.DataColumn("gtValUmbPC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtValUmbPC)
            Me.columnaVInicial = New Global.System.Data.DataColumn("aVInicial", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaVInicial)
            Me.columngtContBombeos = New Global.System.Data.DataColumn("gtContBombeos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtContBombeos)
            Me.columnVolA_3n = New Global.System.Data.DataColumn("VolA_3n", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolA_3n)
            Me.columnVolB_3n = New Global.System.Data.DataColumn("VolB_3n", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolB_3n)
            Me.columnTx_rect = New Global.System.Data.DataColumn("Tx_rect", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTx_rect)
            Me.columnTy_rect = New Global.System.Data.DataColumn("Ty_rect", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTy_rect)
            Me.columncS_rect = New Global.System.Data.DataColumn("cS_rect", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncS_rect)
            Me.columnLx_rect = New Global.System.Data.DataColumn("Lx_rect", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLx_rect)
            Me.columnLy_rect = New Global.System.Data.DataColumn("Ly_rect", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLy_rect)
            Me.columnAlfaRio = New Global.System.Data.DataColumn("AlfaRio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfaRio)
            ' Passing True makes this two-column unique constraint the table's primary key. That
            ' lets Rows.Find search on the pair. Adding a second row with the same pair, for
            ' example (5, 1) twice, raises a ConstraintException, while (5, 2) next to (5, 1) is
            ' accepted.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodElemento, Me.columnCodEscenario}, true))
            ' Both key columns refuse DBNull, so a row must carry both codes before it can join
            ' the table. All other columns keep the default and accept DBNull.
            Me.columnCodElemento.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' NewRow routes through the NewRowFromBuilder override below, which is why this cast
        ''' succeeds. The row it returns is detached and stays out of the table until it is added to
        ''' Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcuiferosRow() As AcuiferosRow
            Return CType(Me.NewRow,AcuiferosRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this factory whenever it makes a row, whether through NewRow, loading or
        ''' merging. As a result every row in this table is an AcuiferosRow, which the casts in the
        ''' event relays rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcuiferosRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, for example when it builds typed row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcuiferosRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the table's own RowChanged event reaches its listeners
        ''' before the typed one does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' AcuiferosRowChangedEvent is the delegate field that Visual Basic creates behind the
            ' event. When it is Nothing, nobody has subscribed, and building the event arguments
            ' is skipped. e.Action passes through unchanged (Add, Change, Commit and so on).
            If (Not (Me.AcuiferosRowChangedEvent) Is Nothing) Then
                RaiseEvent AcuiferosRowChanged(Me, New AcuiferosRowChangeEvent(CType(e.Row,AcuiferosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied, so a typed handler that throws can still stop the
        ''' change, as with the base RowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcuiferosRowChangingEvent) Is Nothing) Then
                RaiseEvent AcuiferosRowChanging(Me, New AcuiferosRowChangeEvent(CType(e.Row,AcuiferosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a delete has taken place. The row is then in the Deleted state, and reading
        ''' its current values throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcuiferosRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcuiferosRowDeleted(Me, New AcuiferosRowChangeEvent(CType(e.Row,AcuiferosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked deleted, so typed handlers can still read its values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcuiferosRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcuiferosRowDeleting(Me, New AcuiferosRowChangeEvent(CType(e.Row,AcuiferosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' An adapter will therefore not see it as a pending delete. Passing a row that does not
        ''' belong to this table raises an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcuiferosRow(ByVal row As AcuiferosRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table. The result is a complex type whose content
        ''' is a sequence that allows any XML Schema element, followed by one diffgram element, and
        ''' whose two fixed attributes record the DataSet namespace and the table type name. As a
        ''' side effect, it places the whole DataSet schema into xs unless a matching schema for
        ''' that namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh AQTDataSet is created only so that its Namespace and serializable schema can
            ' be read. No data from any live instance is involved.
            Dim ds As AQTDataSet = New AQTDataSet()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, with
            ' lax validation, so inline schema content can appear.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard stands for the diffgram element that carries the rows. With
            ' MinOccurs 1 and the default MaxOccurs, it must appear exactly once.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let a reader match the XML back to this DataSet namespace
            ' and to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcuiferosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is compared with what xs already holds, so the same schema is not
            ' registered twice when several tables or calls share one XmlSchemaSet.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below runs only when some schema with the same target namespace
            ' is already present. Otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized DataSet schema and s2 holds each candidate in turn, so
                ' the comparison works on the written form, not on object identity.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' There can be several schemas under one target namespace, so each candidate
                    ' is serialized and checked until one passes the test below.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write removes bytes left over from a longer
                        ' earlier candidate, which would otherwise inflate its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while the bytes agree, and
                            ' the loop stops at the end of s1 or at the first unequal pair. For
                            ' example, with two 300-byte streams that differ at byte 120, the loop
                            ' stops with s1.Position at 120 after that read, which is not the end,
                            ' so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match. The method then
                            ' returns the type without calling xs.Add, so the set keeps its
                            ' existing schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace was present or when no candidate passed the
            ' comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ConduccionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConduccionesRow)
        
        ''' <summary>
        ''' Creates an empty, standalone Conducciones table. Because BeginInit and EndInit wrap the
        ''' InitClass call, the table finishes its setup as one initialization batch before it is
        ''' used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Conducciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from an existing DataTable. The table
        ''' argument must belong to a DataSet, because table.DataSet is dereferenced in the checks
        ''' that follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. When they match, the new table is left unset and keeps taking
            ' those values from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared through ToString, that is, by culture name. For example, a
            ' table in en-US inside an es-ES DataSet gets an explicit Locale, while a table
            ' matching its DataSet gets none.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized through runtime serialization. The base constructor
        ''' restores the columns from info, and InitVars then binds the typed column fields to those
        ''' restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this rebinding, every column property such as CodElementoColumn would return
            ' Nothing after deserialization.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the column properties that follow return the cached DataColumn fields. They
        ''' hold Nothing until InitVars or the table's setup has assigned them, and they stay
        ''' correct after Clone only because Clone calls InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodElementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodElemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodEscenarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEscenario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pCodAcuifInfiltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCodAcuifInfilt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pAccElemInfiltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpAccElemInfilt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pInfCoefAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpInfCoefA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pInfCoefBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpInfCoefB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pInfCoefCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpInfCoefC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pCotaEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCotaEntrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pCotaSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCotaSalida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtCosteFlujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtCosteFlujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtIndAlarmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtIndAlarma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtAccIndAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtAccIndA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtPriQMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtPriQMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtVMaxAnualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtVMaxAnual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aNivelFalloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaNivelFallo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pParControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpParControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtIndCosteFlujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtIndCosteFlujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coefRepConAcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoefRepConAcu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_N1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_N1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_N2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_N2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_N3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_N3
            End Get
        End Property
        
        ''' <summary>
        ''' Matches Rows.Count, so it includes rows marked Deleted that have not yet been accepted.
        ''' Browsable(False) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Looks a row up by its position in Rows. An index outside 0 to Count - 1 raises
        ''' IndexOutOfRangeException. The cast assumes that the stored rows are ConduccionesRow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ConduccionesRow
            Get
                Return CType(Me.Rows(index),ConduccionesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events take ConduccionesRowChangeEventHandler delegates, so subscribers
        ''' receive the typed row and the DataRowAction, following the same pattern as the aquifer
        ''' table's relays.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ConduccionesRowChanging As ConduccionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ConduccionesRowChanged As ConduccionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ConduccionesRowDeleting As ConduccionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ConduccionesRowDeleted As ConduccionesRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row built earlier from this table, for example through NewRow, and filled in
        ''' by the caller. A row that is already in a table, or that comes from another table,
        ''' raises an ArgumentException in Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddConduccionesRow(ByVal row As ConduccionesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it. The parameters are
        ''' positional and must follow the table's column order, from CodElemento through OP_N3, 21
        ''' values in all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddConduccionesRow( _
                    ByVal CodElemento As Integer,  _
                    ByVal CodEscenario As Integer,  _
                    ByVal pCodAcuifInfilt As Integer,  _
                    ByVal pAccElemInfilt As Integer,  _
                    ByVal pInfCoefA As Single,  _
                    ByVal pInfCoefB As Single,  _
                    ByVal pInfCoefC As Single,  _
                    ByVal pCotaEntrada As Single,  _
                    ByVal pCotaSalida As Single,  _
                    ByVal gtCosteFlujo As Single,  _
                    ByVal gtIndAlarma As Integer,  _
                    ByVal gtAccIndA As Short,  _
                    ByVal gtPriQMin As Short,  _
                    ByVal gtVMaxAnual As Single,  _
                    ByVal aNivelFallo As Short,  _
                    ByVal pParControl As Integer,  _
                    ByVal gtIndCosteFlujo As Integer,  _
                    ByVal coefRepConAcu As Single,  _
                    ByVal OP_N1 As Short,  _
                    ByVal OP_N2 As Short,  _
                    ByVal OP_N3 As Short) As ConduccionesRow
            ' NewRow gives a detached row with the table's schema, so the ItemArray assignment
            ' below can be checked against the column types before the row joins the table.
            Dim rowConduccionesRow As ConduccionesRow = CType(Me.NewRow,ConduccionesRow)
            ' Each value is boxed into an Object array in the same order as the parameter list.
            ' Element 0 goes to column 0, element 1 to column 1, and so on, so swapping two
            ' arguments of the same type silently puts the values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {CodElemento, CodEscenario, pCodAcuifInfilt, pAccElemInfilt, pInfCoefA, pInfCoefB, pInfCoefC, pCotaEntrada, pCotaSalida, gtCosteFlujo, gtIndAlarma, gtAccIndA, gtPriQMin, gtVMaxAnual, aNivelFallo, pParControl, gtIndCosteFlujo, coefRepConAcu, OP_N1, OP_N2, OP_N3}
            ' ItemArray converts each element to its column's type. A value the column cannot
            ' accept makes this line throw before the row is added.
            rowConduccionesRow.ItemArray = columnValuesArray
            ' If Rows.Add fails, for example on a constraint violation, the exception propagates,
            ' the row stays detached and nothing is returned.
            Me.Rows.Add(rowConduccionesRow)
            Return rowConduccionesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find expects the key values in primary key column order, CodElemento first and then
        ''' CodEscenario. Find(12, 3) returns the matching row, or Nothing when no row has that
        ''' pair. Calling it on a table without a primary key raises MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodElementoCodEscenario(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As ConduccionesRow
            Return CType(Me.Rows.Find(New Object() {CodElemento, CodEscenario}),ConduccionesRow)
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the schema but no rows.
        ''' InitVars then points the clone's column fields at the clone's own Columns collection, so
        ''' its typed accessors do not refer to columns of another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConduccionesDataTable = CType(MyBase.Clone,ConduccionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new empty instance, for example in
        ''' Clone and Copy. That is how copies keep the ConduccionesDataTable type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConduccionesDataTable()
        End Function
        
        ''' <summary>
        ''' Looks every column up by name in the existing Columns collection and creates nothing.
        ''' The names must exactly match those of the table's columns, because the name indexer
        ''' returns Nothing for an unknown name, and that Nothing would then come back from the
        ''' matching column property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodElemento = MyBase.Columns("CodElemento")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnpCodAcuifInfilt = MyBase.Columns("pCodAcuifInfilt")
            Me.columnpAccElemInfilt = MyBase.Columns("pAccElemInfilt")
            Me.columnpInfCoefA = MyBase.Columns("pInfCoefA")
            Me.columnpInfCoefB = MyBase.Columns("pInfCoefB")
            Me.columnpInfCoefC = MyBase.Columns("pInfCoefC")
            Me.columnpCotaEntrada = MyBase.Columns("pCotaEntrada")
            Me.columnpCotaSalida = MyBase.Columns("pCotaSalida")
            Me.columngtCosteFlujo = MyBase.Columns("gtCosteFlujo")
            Me.columngtIndAlarma = MyBase.Columns("gtIndAlarma")
            Me.columngtAccIndA = MyBase.Columns("gtAccIndA")
            Me.columngtPriQMin = MyBase.Columns("gtPriQMin")
            Me.columngtVMaxAnual = MyBase.Columns("gtVMaxAnual")
            Me.columnaNivelFallo = MyBase.Columns("aNivelFallo")
            Me.columnpParControl = MyBase.Columns("pParControl")
            Me.columngtIndCosteFlujo = MyBase.Columns("gtIndCosteFlujo")
            Me.columncoefRepConAcu = MyBase.Columns("coefRepConAcu")
            Me.columnOP_N1 = MyBase.Columns("OP_N1")
            Me.columnOP_N2 = MyBase.Columns("OP_N2")
            Me.columnOP_N3 = MyBase.Columns("OP_N3")
        End Sub
        
    End Class
    
End Class
