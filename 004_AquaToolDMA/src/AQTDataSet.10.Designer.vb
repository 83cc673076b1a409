Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmbalsesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmbalsesRow)
        
        Private columnpQMaxSueltas As Global.System.Data.DataColumn
        
        Private columnpNVertidos As Global.System.Data.DataColumn
        
        Private columnpCodAcuifInfilt As Global.System.Data.DataColumn
        
        Private columnpAccElemInfilt As Global.System.Data.DataColumn
        
        Private columnpInfCoefA As Global.System.Data.DataColumn
        
        Private columnpInfCoefB As Global.System.Data.DataColumn
        
        Private columnpInfCoefC As Global.System.Data.DataColumn
        
        Private columngtNPrioridad As Global.System.Data.DataColumn
        
        Private columnaVInicial As Global.System.Data.DataColumn
        
        Private columnCTApoHMA As Global.System.Data.DataColumn
        
        Private columnCTEvaHMA As Global.System.Data.DataColumn
        
        Private columnCodElemento As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmbalsesRowDeleting As EmbalsesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmbalsesRowDeleted As EmbalsesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEmbalsesRow(ByVal row As EmbalsesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEmbalsesRow( _
                    ByVal pQMaxSueltas As Single,  _
                    ByVal pNVertidos As Integer,  _
                    ByVal pCodAcuifInfilt As Integer,  _
                    ByVal pAccElemInfilt As Integer,  _
                    ByVal pInfCoefA As Single,  _
                    ByVal pInfCoefB As Single,  _
                    ByVal pInfCoefC As Single,  _
                    ByVal gtNPrioridad As Short,  _
                    ByVal aVInicial As Single,  _
                    ByVal CTApoHMA As Integer,  _
                    ByVal CTEvaHMA As Integer,  _
                    ByVal CodElemento As Integer,  _
                    ByVal CodEscenario As Integer) As EmbalsesRow
            Dim rowEmbalsesRow As EmbalsesRow = CType(Me.NewRow,EmbalsesRow)
            Dim columnValuesArray() As Object = New Object() {pQMaxSueltas, pNVertidos, pCodAcuifInfilt, pAccElemInfilt, pInfCoefA, pInfCoefB, pInfCoefC, gtNPrioridad, aVInicial, CTApoHMA, CTEvaHMA, CodElemento, CodEscenario}
            rowEmbalsesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmbalsesRow)
            Return rowEmbalsesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodElementoCodEscenario(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As EmbalsesRow
            Return CType(Me.Rows.Find(New Object() {CodElemento, CodEscenario}),EmbalsesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmbalsesDataTable = CType(MyBase.Clone,EmbalsesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmbalsesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpQMaxSueltas = MyBase.Columns("pQMaxSueltas")
            Me.columnpNVertidos = MyBase.Columns("pNVertidos")
            Me.columnpCodAcuifInfilt = MyBase.Columns("pCodAcuifInfilt")
            Me.columnpAccElemInfilt = MyBase.Columns("pAccElemInfilt")
            Me.columnpInfCoefA = MyBase.Columns("pInfCoefA")
            Me.columnpInfCoefB = MyBase.Columns("pInfCoefB")
            Me.columnpInfCoefC = MyBase.Columns("pInfCoefC")
            Me.columngtNPrioridad = MyBase.Columns("gtNPrioridad")
            Me.columnaVInicial = MyBase.Columns("aVInicial")
            Me.columnCTApoHMA = MyBase.Columns("CTApoHMA")
            Me.columnCTEvaHMA = MyBase.Columns("CTEvaHMA")
            Me.columnCodElemento = MyBase.Columns("CodElemento")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpQMaxSueltas = New Global.System.Data.DataColumn("pQMaxSueltas", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpQMaxSueltas)
            Me.columnpNVertidos = New Global.System.Data.DataColumn("pNVertidos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpNVertidos)
            Me.columnpCodAcuifInfilt = New Global.System.Data.DataColumn("pCodAcuifInfilt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCodAcuifInfilt)
            Me.columnpAccElemInfilt = New Global.System.Data.DataColumn("pAccElemInfilt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpAccElemInfilt)
            Me.columnpInfCoefA = New Global.System.Data.DataColumn("pInfCoefA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpInfCoefA)
            Me.columnpInfCoefB = New Global.System.Data.DataColumn("pInfCoefB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpInfCoefB)
            Me.columnpInfCoefC = New Global.System.Data.DataColumn("pInfCoefC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpInfCoefC)
            Me.columngtNPrioridad = New Global.System.Data.DataColumn("gtNPrioridad", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtNPrioridad)
            Me.columnaVInicial = New Global.System.Data.DataColumn("aVInicial", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaVInicial)
            Me.columnCTApoHMA = New Global.System.Data.DataColumn("CTApoHMA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTApoHMA)
            Me.columnCTEvaHMA = New Global.System.Data.DataColumn("CTEvaHMA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTEvaHMA)
            Me.columnCodElemento = New Global.System.Data.DataColumn("CodElemento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodElemento)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodElemento, Me.columnCodEscenario}, true))
            Me.columnCodElemento.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmbalsesRow() As EmbalsesRow
            Return CType(Me.NewRow,EmbalsesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmbalsesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmbalsesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmbalsesRowChangedEvent) Is Nothing) Then
                RaiseEvent EmbalsesRowChanged(Me, New EmbalsesRowChangeEvent(CType(e.Row,EmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmbalsesRowChangingEvent) Is Nothing) Then
                RaiseEvent EmbalsesRowChanging(Me, New EmbalsesRowChangeEvent(CType(e.Row,EmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmbalsesRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmbalsesRowDeleted(Me, New EmbalsesRowChangeEvent(CType(e.Row,EmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmbalsesRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmbalsesRowDeleting(Me, New EmbalsesRowChangeEvent(CType(e.Row,EmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmbalsesRow(ByVal row As EmbalsesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = "EmbalsesDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcuiferosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcuiferosRow)
        
        Private columnCodElemento As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        Private columnpAlfa As Global.System.Data.DataColumn
        
        Private columngtValUmbPC As Global.System.Data.DataColumn
        
        Private columnaVInicial As Global.System.Data.DataColumn
        
        Private columngtContBombeos As Global.System.Data.DataColumn
        
        Private columnVolA_3n As Global.System.Data.DataColumn
        
        Private columnVolB_3n As Global.System.Data.DataColumn
        
        Private columnTx_rect As Global.System.Data.DataColumn
        
        Private columnTy_rect As Global.System.Data.DataColumn
        
        Private columncS_rect As Global.System.Data.DataColumn
        
        Private columnLx_rect As Global.System.Data.DataColumn
        
        Private columnLy_rect As Global.System.Data.DataColumn
        
        Private columnAlfaRio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acuiferos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property pAlfaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpAlfa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtValUmbPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtValUmbPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aVInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaVInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gtContBombeosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtContBombeos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VolA_3nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolA_3n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VolB_3nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolB_3n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tx_rectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTx_rect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ty_rectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTy_rect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cS_rectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncS_rect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lx_rectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLx_rect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ly_rectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLy_rect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfaRioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfaRio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcuiferosRow
            Get
                Return CType(Me.Rows(index),AcuiferosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcuiferosRowChanging As AcuiferosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcuiferosRowChanged As AcuiferosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcuiferosRowDeleting As AcuiferosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcuiferosRowDeleted As AcuiferosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAcuiferosRow(ByVal row As AcuiferosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcuiferosRow( _
                    ByVal CodElemento As Integer,  _
                    ByVal CodEscenario As Integer,  _
                    ByVal pAlfa As Single,  _
                    ByVal gtValUmbPC As Single,  _
                    ByVal aVInicial As Single,  _
                    ByVal gtContBombeos As Integer,  _
                    ByVal VolA_3n As Single,  _
                    ByVal VolB_3n As Single,  _
                    ByVal Tx_rect As Single,  _
                    ByVal Ty_rect As Single,  _
                    ByVal cS_rect As Single,  _
                    ByVal Lx_rect As Single,  _
                    ByVal Ly_rect As Single,  _
                    ByVal AlfaRio As Single) As AcuiferosRow
            Dim rowAcuiferosRow As AcuiferosRow = CType(Me.NewRow,AcuiferosRow)
            Dim columnValuesArray() As Object = New Object() {CodElemento, CodEscenario, pAlfa, gtValUmbPC, aVInicial, gtContBombeos, VolA_3n, VolB_3n, Tx_rect, Ty_rect, cS_rect, Lx_rect, Ly_rect, AlfaRio}
            rowAcuiferosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcuiferosRow)
            Return rowAcuiferosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodElementoCodEscenario(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AcuiferosRow
            Return CType(Me.Rows.Find(New Object() {CodElemento, CodEscenario}),AcuiferosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcuiferosDataTable = CType(MyBase.Clone,AcuiferosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcuiferosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodElemento = MyBase.Columns("CodElemento")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnpAlfa = MyBase.Columns("pAlfa")
            Me.columngtValUmbPC = MyBase.Columns("gtValUmbPC")
            Me.columnaVInicial = MyBase.Columns("aVInicial")
            Me.columngtContBombeos = MyBase.Columns("gtContBombeos")
            Me.columnVolA_3n = MyBase.Columns("VolA_3n")
            Me.columnVolB_3n = MyBase.Columns("VolB_3n")
            Me.columnTx_rect = MyBase.Columns("Tx_rect")
            Me.columnTy_rect = MyBase.Columns("Ty_rect")
            Me.columncS_rect = MyBase.Columns("cS_rect")
            Me.columnLx_rect = MyBase.Columns("Lx_rect")
            Me.columnLy_rect = MyBase.Columns("Ly_rect")
            Me.columnAlfaRio = MyBase.Columns("AlfaRio")
        End Sub
        
    End Class
    
End Class
