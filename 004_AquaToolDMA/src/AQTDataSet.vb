' Typed DataSet whose nested table classes wrap DataTable with named column accessors, typed row
' creation, primary-key lookup and typed row events. The parameterless table constructors build
' the columns through InitClass between BeginInit and EndInit; the serialization constructor and
' Clone instead rebind the cached column fields by name through InitVars, so typed accessors only
' work once one of those paths has run. In TAuxIAVolCoefDataTable, NewRow is routed through
' NewRowFromBuilder, which is what lets Item, Find and the event overrides cast rows to the typed
' row class. GetTypedTableSchema supplies each table's XML schema type and adds the dataset schema
' to the caller's schema set unless a byte-identical copy is already there.
Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class TAuxIAEmbalsesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAuxIAEmbalsesRow)

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of marking it Deleted the way row.Delete
        ''' would, so a later adapter update sees no pending change for it; the row must belong to
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveTAuxIAEmbalsesRow(ByVal row As TAuxIAEmbalsesRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider named by XmlSchemaProviderAttribute: it returns an anonymous complex
        ''' type describing one serialized table, and as a side effect makes sure the whole dataset
        ''' schema is present in xs so the type's content can be resolved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read the default Namespace and produce
            ' the schema object.
            Dim ds As AQTDataSet = New AQTDataSet()
            ' First wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may precede the data; Lax validates them only when a matching
            ' declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard requires at least one element in the DiffGram namespace; MaxOccurs
            ' is left at its default of one, so exactly one DiffGram block is expected after the
            ' optional schema.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes tag the type with the dataset namespace and the typed table
            ' class name, which tells a reader of the schema which table class the content maps
            ' to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAuxIAEmbalsesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full dataset schema, which is what must end up in xs; the complex type built
            ' above only references it through the attributes.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this target namespace, the loop below looks for one
            ' that serializes to exactly the same bytes before deciding whether to add another.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once; only s2 is rewritten for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer previous
                        ' candidate from being compared as part of the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' match; equal lengths are required before any byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Each pass reads one byte from each stream and stops at the first
                            ' unequal pair or when s1 runs out. For two 120-byte schemas differing
                            ' at byte 40 (counting from 1), the loop stops with s1.Position at 40,
                            ' short of 120, so the next check does not treat the candidate as a
                            ' match.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, so the function returns
                            ' without adding dsSchema again; adding a second schema with the same
                            ' target namespace and declarations would clash when xs is compiled.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block runs on the early Return as well as on an exception from
                    ' Write, so both memory streams are closed on every exit from the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent; the same complex type
            ' is returned on both paths.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class TAuxIAVolCoefDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAuxIAVolCoefRow)

        ''' <summary>
        ''' Cached column references, filled by InitClass when columns are first created and by
        ''' InitVars after deserialization or cloning; the typed column properties and row accessors
        ''' read these instead of looking columns up by name each time.
        ''' </summary>
        Private columngtMes As Global.System.Data.DataColumn

        Private columngtVolumen As Global.System.Data.DataColumn

        Private columngtCoeficiente As Global.System.Data.DataColumn

        Private columnCodElemento As Global.System.Data.DataColumn

        Private columnCodEscenario As Global.System.Data.DataColumn

        Private columnorden As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty table named TAuxIAVolCoef with its full column set and key; BeginInit
        ''' and EndInit defer constraint and expression checks until all columns from InitClass are
        ''' in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TAuxIAVolCoef"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table without creating columns or rows, so
        ''' the cached column fields stay Nothing until InitVars runs. The source table must belong
        ''' to a DataSet, since every comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Settings are copied only where the source table overrides its DataSet's value, so
            ' values it merely inherits stay inherited on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference, so two
            ' CultureInfo objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores columns and data from the serialized stream; InitVars then
        ''' points the cached fields at those restored columns by name, because InitClass is not run
        ''' on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the cached column; it is Nothing if neither InitClass nor InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property gtMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtMes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property gtVolumenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtVolumen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property gtCoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtCoeficiente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodElementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodElemento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodEscenarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEscenario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ordenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorden
            End Get
        End Property

        ''' <summary>
        ''' Count includes rows marked Deleted but not yet accepted, since it reads Rows.Count
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because rows are created through NewRowFromBuilder; an index outside 0
        ''' to Count minus 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAuxIAVolCoefRow
            Get
                Return CType(Me.Rows(index), TAuxIAVolCoefRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the OnRowChanging,
        ''' OnRowChanged, OnRowDeleting and OnRowDeleted overrides below after the base handlers
        ''' run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TAuxIAVolCoefRowChanging As TAuxIAVolCoefRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TAuxIAVolCoefRowChanged As TAuxIAVolCoefRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TAuxIAVolCoefRowDeleting As TAuxIAVolCoefRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TAuxIAVolCoefRowDeleted As TAuxIAVolCoefRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewTAuxIAVolCoefRow on this table; Rows.Add rejects a row that
        ''' already belongs to a table and enforces the key constraint and non-null columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddTAuxIAVolCoefRow(ByVal row As TAuxIAVolCoefRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array order must match the column order set in InitClass: gtMes, gtVolumen,
        ''' gtCoeficiente, CodElemento, CodEscenario, orden. Adding (1, 10.5, 0.8, "E1", 3, 0) twice
        ''' fails on the second call with a ConstraintException, because gtMes, CodElemento,
        ''' CodEscenario and orden repeat; a CodElemento longer than 9 characters is also rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddTAuxIAVolCoefRow(ByVal gtMes As Short, ByVal gtVolumen As Single, ByVal gtCoeficiente As Single, ByVal CodElemento As String, ByVal CodEscenario As Integer, ByVal orden As Integer) As TAuxIAVolCoefRow
            Dim rowTAuxIAVolCoefRow As TAuxIAVolCoefRow = CType(Me.NewRow, TAuxIAVolCoefRow)
            Dim columnValuesArray() As Object = New Object() {gtMes, gtVolumen, gtCoeficiente, CodElemento, CodEscenario, orden}
            rowTAuxIAVolCoefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAuxIAVolCoefRow)
            Return rowTAuxIAVolCoefRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set in InitClass, so the values must be in key order
        ''' gtMes, CodElemento, CodEscenario, orden rather than column order; it returns Nothing
        ''' when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBygtMesCodElementoCodEscenarioorden(ByVal gtMes As Short, ByVal CodElemento As String, ByVal CodEscenario As Integer, ByVal orden As Integer) As TAuxIAVolCoefRow
            Return CType(Me.Rows.Find(New Object() {gtMes, CodElemento, CodEscenario, orden}), TAuxIAVolCoefRow)
        End Function

        ''' <summary>
        ''' The base Clone copies structure but not data; InitVars rebinds the cached fields on the
        ''' clone to its own columns by name, so its typed accessors do not point at this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAuxIAVolCoefDataTable = CType(MyBase.Clone, TAuxIAVolCoefDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base class whenever it needs a fresh table of the same type, as in Clone, so
        ''' copies stay TAuxIAVolCoefDataTable instead of plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAuxIAVolCoefDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name; a column missing from the collection leaves its field
        ''' Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columngtMes = MyBase.Columns("gtMes")
            Me.columngtVolumen = MyBase.Columns("gtVolumen")
            Me.columngtCoeficiente = MyBase.Columns("gtCoeficiente")
            Me.columnCodElemento = MyBase.Columns("CodElemento")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnorden = MyBase.Columns("orden")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray order that the field-list
        ''' overload of AddTAuxIAVolCoefRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columngtMes = New Global.System.Data.DataColumn("gtMes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtMes)
            Me.columngtVolumen = New Global.System.Data.DataColumn("gtVolumen", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtVolumen)
            Me.columngtCoeficiente = New Global.System.Data.DataColumn("gtCoeficiente", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtCoeficiente)
            Me.columnCodElemento = New Global.System.Data.DataColumn("CodElemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodElemento)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnorden = New Global.System.Data.DataColumn("orden", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorden)
            ' Passing True makes this unique constraint the table's PrimaryKey as well, which is
            ' what Rows.Find searches; the key is the four columns gtMes, CodElemento,
            ' CodEscenario and orden, and no two rows may share all four values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngtMes, Me.columnCodElemento, Me.columnCodEscenario, Me.columnorden}, true))
            ' Key columns reject DBNull; gtVolumen and gtCoeficiente keep the default and may stay
            ' null.
            Me.columngtMes.AllowDBNull = false
            Me.columnCodElemento.AllowDBNull = false
            ' Values longer than 9 characters are rejected when assigned to CodElemento.
            Me.columnCodElemento.MaxLength = 9
            Me.columnCodEscenario.AllowDBNull = false
            Me.columnorden.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The returned row is detached: it counts toward no query and no constraint until it is
        ''' passed to AddTAuxIAVolCoefRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewTAuxIAVolCoefRow() As TAuxIAVolCoefRow
            Return CType(Me.NewRow, TAuxIAVolCoefRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, so every row the table creates is a TAuxIAVolCoefRow; that
        ''' is what makes the casts in Item, Find and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAuxIAVolCoefRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds, so row arrays it builds internally
        ''' use the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAuxIAVolCoefRow)
        End Function

        ''' <summary>
        ''' The base handler runs first so untyped RowChanged subscribers see the change before
        ''' typed ones; the null check skips building the event args when no typed handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAuxIAVolCoefRowChangedEvent) Is Nothing) Then
                RaiseEvent TAuxIAVolCoefRowChanged(Me, New TAuxIAVolCoefRowChangeEvent(CType(e.Row, TAuxIAVolCoefRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the change is committed, so an exception thrown by a handler propagates to
        ''' the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAuxIAVolCoefRowChangingEvent) Is Nothing) Then
                RaiseEvent TAuxIAVolCoefRowChanging(Me, New TAuxIAVolCoefRowChangeEvent(CType(e.Row, TAuxIAVolCoefRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted; handlers see the row in that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAuxIAVolCoefRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAuxIAVolCoefRowDeleted(Me, New TAuxIAVolCoefRowChangeEvent(CType(e.Row, TAuxIAVolCoefRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion; as with Changing, an exception from a handler propagates to the
        ''' code that called Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAuxIAVolCoefRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAuxIAVolCoefRowDeleting(Me, New TAuxIAVolCoefRowChangeEvent(CType(e.Row, TAuxIAVolCoefRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending delete is kept
        ''' for an adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveTAuxIAVolCoefRow(ByVal row As TAuxIAVolCoefRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Same schema-provider logic as the TAuxIAEmbalsesDataTable version, differing only in the
        ''' fixed tableTypeName value; both add the same dataset schema to xs, and the byte
        ''' comparison stops the second call from adding it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AQTDataSet = New AQTDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value names the table class the serialized type maps to, so it is the one
            ' string that differs between the tables' schema providers.
            attribute2.FixedValue = "TAuxIAVolCoefDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TAuxMensualHistorDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAuxMensualHistorRow)

        ''' <summary>
        ''' Creates an empty table named TAuxMensualHistor; BeginInit and EndInit defer constraint
        ''' checks until InitClass has added all columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TAuxMensualHistor"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, each one only where the source overrides its DataSet's
        ''' value, apart from Prefix and MinimumCapacity; the source table must belong to a DataSet,
        ''' and no columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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

        ''' <summary>
        ''' Column fields are rebound by name through InitVars after the base constructor restores
        ''' the table, since InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns a cached field instead of looking the column up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AnnioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TipoDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDato
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodElementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodElemento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CodEscenarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEscenario
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index to the typed row class; an index outside 0 to Count minus 1
        ''' throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAuxMensualHistorRow
            Get
                Return CType(Me.Rows(index),TAuxMensualHistorRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed forms of RowChanging and RowChanged, carrying the row already cast to
        ''' TAuxMensualHistorRow together with the action that triggered the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TAuxMensualHistorRowChanging As TAuxMensualHistorRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TAuxMensualHistorRowChanged As TAuxMensualHistorRowChangeEventHandler

    End Class

End Class
