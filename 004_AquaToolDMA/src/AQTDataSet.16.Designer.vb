Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MC_DGConduccionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_DGConduccionesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MC_DGConduccionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent MC_DGConduccionesRowDeleted(Me, New MC_DGConduccionesRowChangeEvent(CType(e.Row,MC_DGConduccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MC_DGConduccionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent MC_DGConduccionesRowDeleting(Me, New MC_DGConduccionesRowChangeEvent(CType(e.Row,MC_DGConduccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMC_DGConduccionesRow(ByVal row As MC_DGConduccionesRow)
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
            attribute2.FixedValue = "MC_DGConduccionesDataTable"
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
    Partial Public Class MC_DGEmbalsesDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_DGEmbalsesRow)
        
        Private columngtCodOrigen As Global.System.Data.DataColumn
        
        Private columnsrEpilimnion As Global.System.Data.DataColumn
        
        Private columnsrHipolimnion As Global.System.Data.DataColumn
        
        Private columnresParciales As Global.System.Data.DataColumn
        
        Private columndispEpiHipo As Global.System.Data.DataColumn
        
        Private columnNumCurvaDisp As Global.System.Data.DataColumn
        
        Private columnfracEpiVIni As Global.System.Data.DataColumn
        
        Private columnfracQentEpi As Global.System.Data.DataColumn
        
        Private columnncQentEpi As Global.System.Data.DataColumn
        
        Private columnfracQsalEpi As Global.System.Data.DataColumn
        
        Private columnncQsalEpi As Global.System.Data.DataColumn
        
        Private columnvalTermoclina As Global.System.Data.DataColumn
        
        Private columnncTermoclina As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        Private columnSimulaFlujoSedimentos As Global.System.Data.DataColumn
        
        Private columnintTpoCalculo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MC_DGEmbalses"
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
        Public ReadOnly Property gtCodOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtCodOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property srEpilimnionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrEpilimnion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property srHipolimnionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrHipolimnion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property resParcialesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresParciales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dispEpiHipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndispEpiHipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCurvaDispColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCurvaDisp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fracEpiVIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfracEpiVIni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fracQentEpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfracQentEpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ncQentEpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncQentEpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fracQsalEpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfracQsalEpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ncQsalEpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncQsalEpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valTermoclinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalTermoclina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ncTermoclinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncTermoclina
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
        Public ReadOnly Property SimulaFlujoSedimentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimulaFlujoSedimentos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property intTpoCalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintTpoCalculo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MC_DGEmbalsesRow
            Get
                Return CType(Me.Rows(index),MC_DGEmbalsesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGEmbalsesRowChanging As MC_DGEmbalsesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGEmbalsesRowChanged As MC_DGEmbalsesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGEmbalsesRowDeleting As MC_DGEmbalsesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGEmbalsesRowDeleted As MC_DGEmbalsesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMC_DGEmbalsesRow(ByVal row As MC_DGEmbalsesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMC_DGEmbalsesRow( _
                    ByVal gtCodOrigen As Integer,  _
                    ByVal srEpilimnion As Boolean,  _
                    ByVal srHipolimnion As Boolean,  _
                    ByVal resParciales As Boolean,  _
                    ByVal dispEpiHipo As Double,  _
                    ByVal NumCurvaDisp As Integer,  _
                    ByVal fracEpiVIni As Double,  _
                    ByVal fracQentEpi As Double,  _
                    ByVal ncQentEpi As Integer,  _
                    ByVal fracQsalEpi As Double,  _
                    ByVal ncQsalEpi As Double,  _
                    ByVal valTermoclina As Double,  _
                    ByVal ncTermoclina As Integer,  _
                    ByVal CodEscenario As Integer,  _
                    ByVal SimulaFlujoSedimentos As Boolean,  _
                    ByVal intTpoCalculo As Short) As MC_DGEmbalsesRow
            Dim rowMC_DGEmbalsesRow As MC_DGEmbalsesRow = CType(Me.NewRow,MC_DGEmbalsesRow)
            Dim columnValuesArray() As Object = New Object() {gtCodOrigen, srEpilimnion, srHipolimnion, resParciales, dispEpiHipo, NumCurvaDisp, fracEpiVIni, fracQentEpi, ncQentEpi, fracQsalEpi, ncQsalEpi, valTermoclina, ncTermoclina, CodEscenario, SimulaFlujoSedimentos, intTpoCalculo}
            rowMC_DGEmbalsesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMC_DGEmbalsesRow)
            Return rowMC_DGEmbalsesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBygtCodOrigenCodEscenario(ByVal gtCodOrigen As Integer, ByVal CodEscenario As Integer) As MC_DGEmbalsesRow
            Return CType(Me.Rows.Find(New Object() {gtCodOrigen, CodEscenario}),MC_DGEmbalsesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MC_DGEmbalsesDataTable = CType(MyBase.Clone,MC_DGEmbalsesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MC_DGEmbalsesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngtCodOrigen = MyBase.Columns("gtCodOrigen")
            Me.columnsrEpilimnion = MyBase.Columns("srEpilimnion")
            Me.columnsrHipolimnion = MyBase.Columns("srHipolimnion")
            Me.columnresParciales = MyBase.Columns("resParciales")
            Me.columndispEpiHipo = MyBase.Columns("dispEpiHipo")
            Me.columnNumCurvaDisp = MyBase.Columns("NumCurvaDisp")
            Me.columnfracEpiVIni = MyBase.Columns("fracEpiVIni")
            Me.columnfracQentEpi = MyBase.Columns("fracQentEpi")
            Me.columnncQentEpi = MyBase.Columns("ncQentEpi")
            Me.columnfracQsalEpi = MyBase.Columns("fracQsalEpi")
            Me.columnncQsalEpi = MyBase.Columns("ncQsalEpi")
            Me.columnvalTermoclina = MyBase.Columns("valTermoclina")
            Me.columnncTermoclina = MyBase.Columns("ncTermoclina")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnSimulaFlujoSedimentos = MyBase.Columns("SimulaFlujoSedimentos")
            Me.columnintTpoCalculo = MyBase.Columns("intTpoCalculo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngtCodOrigen = New Global.System.Data.DataColumn("gtCodOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtCodOrigen)
            Me.columnsrEpilimnion = New Global.System.Data.DataColumn("srEpilimnion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrEpilimnion)
            Me.columnsrHipolimnion = New Global.System.Data.DataColumn("srHipolimnion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrHipolimnion)
            Me.columnresParciales = New Global.System.Data.DataColumn("resParciales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresParciales)
            Me.columndispEpiHipo = New Global.System.Data.DataColumn("dispEpiHipo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispEpiHipo)
            Me.columnNumCurvaDisp = New Global.System.Data.DataColumn("NumCurvaDisp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCurvaDisp)
            Me.columnfracEpiVIni = New Global.System.Data.DataColumn("fracEpiVIni", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfracEpiVIni)
            Me.columnfracQentEpi = New Global.System.Data.DataColumn("fracQentEpi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfracQentEpi)
            Me.columnncQentEpi = New Global.System.Data.DataColumn("ncQentEpi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncQentEpi)
            Me.columnfracQsalEpi = New Global.System.Data.DataColumn("fracQsalEpi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfracQsalEpi)
            Me.columnncQsalEpi = New Global.System.Data.DataColumn("ncQsalEpi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncQsalEpi)
            Me.columnvalTermoclina = New Global.System.Data.DataColumn("valTermoclina", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalTermoclina)
            Me.columnncTermoclina = New Global.System.Data.DataColumn("ncTermoclina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncTermoclina)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnSimulaFlujoSedimentos = New Global.System.Data.DataColumn("SimulaFlujoSedimentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulaFlujoSedimentos)
            Me.columnintTpoCalculo = New Global.System.Data.DataColumn("intTpoCalculo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintTpoCalculo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngtCodOrigen, Me.columnCodEscenario}, true))
            Me.columngtCodOrigen.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMC_DGEmbalsesRow() As MC_DGEmbalsesRow
            Return CType(Me.NewRow,MC_DGEmbalsesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MC_DGEmbalsesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MC_DGEmbalsesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MC_DGEmbalsesRowChangedEvent) Is Nothing) Then
                RaiseEvent MC_DGEmbalsesRowChanged(Me, New MC_DGEmbalsesRowChangeEvent(CType(e.Row,MC_DGEmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MC_DGEmbalsesRowChangingEvent) Is Nothing) Then
                RaiseEvent MC_DGEmbalsesRowChanging(Me, New MC_DGEmbalsesRowChangeEvent(CType(e.Row,MC_DGEmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MC_DGEmbalsesRowDeletedEvent) Is Nothing) Then
                RaiseEvent MC_DGEmbalsesRowDeleted(Me, New MC_DGEmbalsesRowChangeEvent(CType(e.Row,MC_DGEmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MC_DGEmbalsesRowDeletingEvent) Is Nothing) Then
                RaiseEvent MC_DGEmbalsesRowDeleting(Me, New MC_DGEmbalsesRowChangeEvent(CType(e.Row,MC_DGEmbalsesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMC_DGEmbalsesRow(ByVal row As MC_DGEmbalsesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
