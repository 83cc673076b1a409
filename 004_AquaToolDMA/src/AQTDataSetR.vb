' Defines typed DataTable classes nested in the AQTDataSet DataSet, so rows and columns can be
' reached through named members rather than string lookups. MC_curvasModulacionDataTable holds
' rows keyed on the pair id and CodEscenario, with a NomCurva string and twelve Double columns
' named oct through sep. Its public constructor builds the columns in InitClass; the serialization
' constructor and Clone rebind the column fields through InitVars. Base row events are re-raised
' as typed events carrying the typed row. Each table type has its own GetTypedTableSchema, which
' builds an XML schema type for the table and adds the DataSet schema to the given set unless an
' equivalent copy is already there.
Partial Public Class AQTDataSet
    Inherits DataSet

    Partial Public Class MC_ctmt1ordenDataTable
        Inherits TypedTableBase(Of MC_ctmt1ordenRow)

        ''' <summary>
        ''' Called by XML serialization to describe this table type. It returns a complex type whose
        ''' content is any number of XML Schema elements followed by one diffgram element, plus two
        ''' fixed attributes naming the DataSet namespace and this table type. As a side effect it
        ''' may add the whole AQTDataSet schema to xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway AQTDataSet instance, used only to read its Namespace and its
            ' serializable schema.
            Dim ds As AQTDataSet = New AQTDataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any number
            ' of schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required after the schema elements, because
            ' MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet namespace ties this table type to the schema
            ' that is added to xs below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MC_ctmt1ordenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only if xs already holds schemas in the same target
            ' namespace; otherwise control falls through and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and compared against each
                    ' candidate schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written to it, so bytes left
                        ' over from a longer earlier candidate cannot remain and distort the
                        ' length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal serialized lengths are a quick filter; only candidates of the same
                        ' byte length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per step while their bytes agree, so
                            ' the loop stops either at the end of s1 or just past the first pair
                            ' that differs.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' When s1 is consumed, the candidate is treated as the same schema,
                            ' and the method returns early so the schema is not added to xs a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return above and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the DataSet schema is
            ' then added so the returned type's namespace can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function

    End Class

    ''' <summary>
    ''' The XmlSchemaProvider attribute points XML serialization at the shared GetTypedTableSchema
    ''' method below rather than at a schema inferred by reflection.
    ''' </summary>
    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class MC_curvasModulacionDataTable
        Inherits TypedTableBase(Of MC_curvasModulacionRow)

        ''' <summary>
        ''' Column fields are assigned either by InitClass, which creates the columns, or by
        ''' InitVars, which looks up existing columns by name. Each accessor property returns its
        ''' field.
        ''' </summary>
        Private columnid As DataColumn

        Private columnNomCurva As DataColumn

        ''' <summary>
        ''' oct through sep are twelve Double columns that are created with no constraints, so each
        ''' of them accepts DBNull.
        ''' </summary>
        Private columnoct As DataColumn

        Private columnnov As DataColumn

        Private columndic As DataColumn

        Private columnene As DataColumn

        Private columnfeb As DataColumn

        Private columnmar As DataColumn

        Private columnabr As DataColumn

        Private columnmay As DataColumn

        Private columnjun As DataColumn

        Private columnjul As DataColumn

        Private columnago As DataColumn

        Private columnsep As DataColumn

        ''' <summary>
        ''' CodEscenario forms the primary key together with id. A given id may therefore repeat
        ''' across different CodEscenario values, but each pair may appear only once.
        ''' </summary>
        Private columnCodEscenario As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "MC_curvasModulacion"
            ' Columns and the constraint are built between BeginInit and EndInit, so the table
            ' applies its setup as one unit.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two distinct CultureInfo objects for the
            ' same culture count as equal and the Locale is not set.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' The base serialization constructor restores the columns from the stream; InitVars
            ' then binds the typed column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property idColumn() As DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NomCurvaColumn() As DataColumn
            Get
                Return Me.columnNomCurva
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property octColumn() As DataColumn
            Get
                Return Me.columnoct
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property novColumn() As DataColumn
            Get
                Return Me.columnnov
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property dicColumn() As DataColumn
            Get
                Return Me.columndic
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property eneColumn() As DataColumn
            Get
                Return Me.columnene
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property febColumn() As DataColumn
            Get
                Return Me.columnfeb
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property marColumn() As DataColumn
            Get
                Return Me.columnmar
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property abrColumn() As DataColumn
            Get
                Return Me.columnabr
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property mayColumn() As DataColumn
            Get
                Return Me.columnmay
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property junColumn() As DataColumn
            Get
                Return Me.columnjun
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property julColumn() As DataColumn
            Get
                Return Me.columnjul
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property agoColumn() As DataColumn
            Get
                Return Me.columnago
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property sepColumn() As DataColumn
            Get
                Return Me.columnsep
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodEscenarioColumn() As DataColumn
            Get
                Return Me.columnCodEscenario
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows whose state is Deleted.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MC_curvasModulacionRow
            Get
                ' The cast succeeds because NewRowFromBuilder creates every row as a
                ' MC_curvasModulacionRow. An index outside 0 to Count minus 1 throws from the Rows
                ' indexer.
                Return CType(Me.Rows(index), MC_curvasModulacionRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the base row events; the On overrides below raise them
        ''' after the base handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MC_curvasModulacionRowChanging As MC_curvasModulacionRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MC_curvasModulacionRowChanged As MC_curvasModulacionRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MC_curvasModulacionRowDeleting As MC_curvasModulacionRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event MC_curvasModulacionRowDeleted As MC_curvasModulacionRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddMC_curvasModulacionRow(ByVal row As MC_curvasModulacionRow)
            ' The row should come from NewMC_curvasModulacionRow on this table. Adding a row whose
            ' id and CodEscenario match an existing row violates Constraint1.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddMC_curvasModulacionRow(ByVal id As Integer, _
                                                            ByVal NomCurva As String, ByVal oct As Double, ByVal nov As Double, ByVal dic As Double, ByVal ene As Double, ByVal feb As Double, ByVal mar As Double, ByVal abr As Double, ByVal may As Double, ByVal jun As Double, ByVal jul As Double, ByVal ago As Double, ByVal sep As Double, ByVal CodEscenario As Integer) As MC_curvasModulacionRow
            ' Values are listed in the same order InitClass adds the columns, because ItemArray
            ' assigns them by position. For example, calling this twice with id 1 and CodEscenario
            ' 5 makes the second Rows.Add fail on Constraint1.
            Dim rowMC_curvasModulacionRow As MC_curvasModulacionRow = CType(Me.NewRow, MC_curvasModulacionRow)
            Dim columnValuesArray() As Object = New Object() {id, NomCurva, oct, nov, dic, ene, feb, mar, _
                    abr, may, jun, jul, ago, sep, CodEscenario}
            rowMC_curvasModulacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMC_curvasModulacionRow)
            Return rowMC_curvasModulacionRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByidCodEscenario(ByVal id As Integer, ByVal CodEscenario As Integer) As MC_curvasModulacionRow
            ' Searches through the primary key set up by Constraint1, so the key values must be
            ' given in the order id, CodEscenario. Find returns Nothing when no row matches, and
            ' the cast passes that Nothing through.
            Return CType(Me.Rows.Find(New Object() {id, CodEscenario}), MC_curvasModulacionRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' After the base clone, InitVars rebinds the column fields to the clone's own columns.
            ' Without it, the clone's accessors would not refer to its own columns.
            Dim cln As MC_curvasModulacionDataTable = CType(MyBase.Clone, MC_curvasModulacionDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls CreateInstance when it needs a new table of the same type,
            ' for example inside Clone.
            Return New MC_curvasModulacionDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Looks each column up by name. A name absent from the collection leaves its field as
            ' Nothing, so these names must match the ones used in InitClass.
            Me.columnid = MyBase.Columns("id")
            Me.columnNomCurva = MyBase.Columns("NomCurva")
            Me.columnoct = MyBase.Columns("oct")
            Me.columnnov = MyBase.Columns("nov")
            Me.columndic = MyBase.Columns("dic")
            Me.columnene = MyBase.Columns("ene")
            Me.columnfeb = MyBase.Columns("feb")
            Me.columnmar = MyBase.Columns("mar")
            Me.columnabr = MyBase.Columns("abr")
            Me.columnmay = MyBase.Columns("may")
            Me.columnjun = MyBase.Columns("jun")
            Me.columnjul = MyBase.Columns("jul")
            Me.columnago = MyBase.Columns("ago")
            Me.columnsep = MyBase.Columns("sep")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child XML element rather than
            ' as an attribute.
            Me.columnid = New DataColumn("id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnNomCurva = New DataColumn("NomCurva", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomCurva)
            Me.columnoct = New DataColumn("oct", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoct)
            Me.columnnov = New DataColumn("nov", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnov)
            Me.columndic = New DataColumn("dic", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndic)
            Me.columnene = New DataColumn("ene", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnene)
            Me.columnfeb = New DataColumn("feb", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeb)
            Me.columnmar = New DataColumn("mar", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmar)
            Me.columnabr = New DataColumn("abr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabr)
            Me.columnmay = New DataColumn("may", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmay)
            Me.columnjun = New DataColumn("jun", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjun)
            Me.columnjul = New DataColumn("jul", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjul)
            Me.columnago = New DataColumn("ago", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnago)
            Me.columnsep = New DataColumn("sep", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsep)
            Me.columnCodEscenario = New DataColumn("CodEscenario", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' is what Rows.Find in FindByidCodEscenario relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnid, Me.columnCodEscenario}, True))
            ' id and CodEscenario reject DBNull because they make up the primary key. NomCurva is
            ' limited to 100 characters, and every other column stays nullable.
            Me.columnid.AllowDBNull = False
            Me.columnNomCurva.MaxLength = 100
            Me.columnCodEscenario.AllowDBNull = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewMC_curvasModulacionRow() As MC_curvasModulacionRow
            ' The new row is detached: it takes the table's schema but is not in Rows until it is
            ' passed to AddMC_curvasModulacionRow.
            Return CType(Me.NewRow, MC_curvasModulacionRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The table calls this for every new row, which ensures that all rows in this table
            ' are the typed row class.
            Return New MC_curvasModulacionRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, matching NewRowFromBuilder.
            Return GetType(MC_curvasModulacionRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is then raised only when at least one
            ' handler is attached, which avoids allocating the event arguments when nobody
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.MC_curvasModulacionRowChangedEvent) Is Nothing) Then
                RaiseEvent MC_curvasModulacionRowChanged(Me, New MC_curvasModulacionRowChangeEvent(CType(e.Row, MC_curvasModulacionRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but it runs before a change is committed, so handlers
            ' see the row as it is about to change.
            MyBase.OnRowChanging(e)
            If (Not (Me.MC_curvasModulacionRowChangingEvent) Is Nothing) Then
                RaiseEvent MC_curvasModulacionRowChanging(Me, New MC_curvasModulacionRowChangeEvent(CType(e.Row, MC_curvasModulacionRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row has been deleted; handlers receive the row and the Delete action.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MC_curvasModulacionRowDeletedEvent) Is Nothing) Then
                RaiseEvent MC_curvasModulacionRowDeleted(Me, New MC_curvasModulacionRowChangeEvent(CType(e.Row, MC_curvasModulacionRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a row is deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.MC_curvasModulacionRowDeletingEvent) Is Nothing) Then
                RaiseEvent MC_curvasModulacionRowDeleting(Me, New MC_curvasModulacionRowChangeEvent(CType(e.Row, MC_curvasModulacionRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveMC_curvasModulacionRow(ByVal row As MC_curvasModulacionRow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no deletion is left pending for a later update.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AQTDataSet = New AQTDataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The tableTypeName attribute is fixed to this class name, so serializers can map the
            ' schema type back to MC_curvasModulacionDataTable.
            attribute2.FixedValue = "MC_curvasModulacionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates whose serialized byte length equals that of the DataSet
                        ' schema go on to the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Returning here skips xs.Add, which keeps a second copy of the same
                            ' namespace's schema out of the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Closes both streams on every exit path, including the early Return and any
                    ' exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' No equivalent schema was found, so the DataSet schema is added before the table type
            ' is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class MC_DatosGeneralesDataTable
        Inherits TypedTableBase(Of MC_DatosGeneralesRow)


        ''' <summary>
        ''' Sets the fixed table name, then builds the table inside BeginInit and EndInit through
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "MC_DatosGenerales"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub


    End Class

End Class
