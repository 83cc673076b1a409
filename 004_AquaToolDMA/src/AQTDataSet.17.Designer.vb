Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MC_DGEmbalsesDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_DGEmbalsesRow)
        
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
            attribute2.FixedValue = "MC_DGEmbalsesDataTable"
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
    Partial Public Class MC_OxigenoDisueltoDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_OxigenoDisueltoRow)
        
        Private columngtCodOrigen As Global.System.Data.DataColumn
        
        Private columnctteReairKA As Global.System.Data.DataColumn
        
        Private columnctteDegrMatOrgKd As Global.System.Data.DataColumn
        
        Private columnctteSedimMatOrgVsd As Global.System.Data.DataColumn
        
        Private columnctteDegrNitOrgKnoa As Global.System.Data.DataColumn
        
        Private columnVelSedimNitOrg As Global.System.Data.DataColumn
        
        Private columnctteNitrifAmo As Global.System.Data.DataColumn
        
        Private columnctteDesnitrif As Global.System.Data.DataColumn
        
        Private columnCtteRespirFito As Global.System.Data.DataColumn
        
        Private columnVelSedimFito As Global.System.Data.DataColumn
        
        Private columnctteDegrFosOrg As Global.System.Data.DataColumn
        
        Private columnvelSedimFosOrg As Global.System.Data.DataColumn
        
        Private columnradiacMedia As Global.System.Data.DataColumn
        
        Private columnncVariacRadAtm As Global.System.Data.DataColumn
        
        Private columnFotoperiodo As Global.System.Data.DataColumn
        
        Private columnncVariacFotop As Global.System.Data.DataColumn
        
        Private columnvelocViento As Global.System.Data.DataColumn
        
        Private columnncVariacVelocVto As Global.System.Data.DataColumn
        
        Private columnIsat As Global.System.Data.DataColumn
        
        Private columnKe As Global.System.Data.DataColumn
        
        Private columnAlfaFit As Global.System.Data.DataColumn
        
        Private columnKfosf As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        Private columnctteCrecimFito As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MC_OxigenoDisuelto"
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
        Public ReadOnly Property ctteReairKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteReairKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctteDegrMatOrgKdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteDegrMatOrgKd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctteSedimMatOrgVsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteSedimMatOrgVsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctteDegrNitOrgKnoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteDegrNitOrgKnoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VelSedimNitOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelSedimNitOrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctteNitrifAmoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteNitrifAmo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctteDesnitrifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteDesnitrif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CtteRespirFitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtteRespirFito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VelSedimFitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelSedimFito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctteDegrFosOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteDegrFosOrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property velSedimFosOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvelSedimFosOrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property radiacMediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnradiacMedia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ncVariacRadAtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncVariacRadAtm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FotoperiodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoperiodo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ncVariacFotopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncVariacFotop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property velocVientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvelocViento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ncVariacVelocVtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncVariacVelocVto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlfaFitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlfaFit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KfosfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKfosf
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
        Public ReadOnly Property ctteCrecimFitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctteCrecimFito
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MC_OxigenoDisueltoRow
            Get
                Return CType(Me.Rows(index),MC_OxigenoDisueltoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_OxigenoDisueltoRowChanging As MC_OxigenoDisueltoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_OxigenoDisueltoRowChanged As MC_OxigenoDisueltoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_OxigenoDisueltoRowDeleting As MC_OxigenoDisueltoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_OxigenoDisueltoRowDeleted As MC_OxigenoDisueltoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMC_OxigenoDisueltoRow(ByVal row As MC_OxigenoDisueltoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMC_OxigenoDisueltoRow( _
                    ByVal gtCodOrigen As Integer,  _
                    ByVal ctteReairKA As Double,  _
                    ByVal ctteDegrMatOrgKd As Double,  _
                    ByVal ctteSedimMatOrgVsd As Double,  _
                    ByVal ctteDegrNitOrgKnoa As Double,  _
                    ByVal VelSedimNitOrg As Double,  _
                    ByVal ctteNitrifAmo As Double,  _
                    ByVal ctteDesnitrif As Double,  _
                    ByVal CtteRespirFito As Double,  _
                    ByVal VelSedimFito As Double,  _
                    ByVal ctteDegrFosOrg As Double,  _
                    ByVal velSedimFosOrg As Double,  _
                    ByVal radiacMedia As Double,  _
                    ByVal ncVariacRadAtm As Integer,  _
                    ByVal Fotoperiodo As Double,  _
                    ByVal ncVariacFotop As Integer,  _
                    ByVal velocViento As Integer,  _
                    ByVal ncVariacVelocVto As Integer,  _
                    ByVal Isat As Double,  _
                    ByVal Ke As Double,  _
                    ByVal AlfaFit As Double,  _
                    ByVal Kfosf As Double,  _
                    ByVal CodEscenario As Integer,  _
                    ByVal ctteCrecimFito As Single) As MC_OxigenoDisueltoRow
            Dim rowMC_OxigenoDisueltoRow As MC_OxigenoDisueltoRow = CType(Me.NewRow,MC_OxigenoDisueltoRow)
            Dim columnValuesArray() As Object = New Object() {gtCodOrigen, ctteReairKA, ctteDegrMatOrgKd, ctteSedimMatOrgVsd, ctteDegrNitOrgKnoa, VelSedimNitOrg, ctteNitrifAmo, ctteDesnitrif, CtteRespirFito, VelSedimFito, ctteDegrFosOrg, velSedimFosOrg, radiacMedia, ncVariacRadAtm, Fotoperiodo, ncVariacFotop, velocViento, ncVariacVelocVto, Isat, Ke, AlfaFit, Kfosf, CodEscenario, ctteCrecimFito}
            rowMC_OxigenoDisueltoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMC_OxigenoDisueltoRow)
            Return rowMC_OxigenoDisueltoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBygtCodOrigenCodEscenario(ByVal gtCodOrigen As Integer, ByVal CodEscenario As Integer) As MC_OxigenoDisueltoRow
            Return CType(Me.Rows.Find(New Object() {gtCodOrigen, CodEscenario}),MC_OxigenoDisueltoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MC_OxigenoDisueltoDataTable = CType(MyBase.Clone,MC_OxigenoDisueltoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MC_OxigenoDisueltoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngtCodOrigen = MyBase.Columns("gtCodOrigen")
            Me.columnctteReairKA = MyBase.Columns("ctteReairKA")
            Me.columnctteDegrMatOrgKd = MyBase.Columns("ctteDegrMatOrgKd")
            Me.columnctteSedimMatOrgVsd = MyBase.Columns("ctteSedimMatOrgVsd")
            Me.columnctteDegrNitOrgKnoa = MyBase.Columns("ctteDegrNitOrgKnoa")
            Me.columnVelSedimNitOrg = MyBase.Columns("VelSedimNitOrg")
            Me.columnctteNitrifAmo = MyBase.Columns("ctteNitrifAmo")
            Me.columnctteDesnitrif = MyBase.Columns("ctteDesnitrif")
            Me.columnCtteRespirFito = MyBase.Columns("CtteRespirFito")
            Me.columnVelSedimFito = MyBase.Columns("VelSedimFito")
            Me.columnctteDegrFosOrg = MyBase.Columns("ctteDegrFosOrg")
            Me.columnvelSedimFosOrg = MyBase.Columns("velSedimFosOrg")
            Me.columnradiacMedia = MyBase.Columns("radiacMedia")
            Me.columnncVariacRadAtm = MyBase.Columns("ncVariacRadAtm")
            Me.columnFotoperiodo = MyBase.Columns("Fotoperiodo")
            Me.columnncVariacFotop = MyBase.Columns("ncVariacFotop")
            Me.columnvelocViento = MyBase.Columns("velocViento")
            Me.columnncVariacVelocVto = MyBase.Columns("ncVariacVelocVto")
            Me.columnIsat = MyBase.Columns("Isat")
            Me.columnKe = MyBase.Columns("Ke")
            Me.columnAlfaFit = MyBase.Columns("AlfaFit")
            Me.columnKfosf = MyBase.Columns("Kfosf")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnctteCrecimFito = MyBase.Columns("ctteCrecimFito")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngtCodOrigen = New Global.System.Data.DataColumn("gtCodOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtCodOrigen)
            Me.columnctteReairKA = New Global.System.Data.DataColumn("ctteReairKA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteReairKA)
            Me.columnctteDegrMatOrgKd = New Global.System.Data.DataColumn("ctteDegrMatOrgKd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteDegrMatOrgKd)
            Me.columnctteSedimMatOrgVsd = New Global.System.Data.DataColumn("ctteSedimMatOrgVsd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteSedimMatOrgVsd)
            Me.columnctteDegrNitOrgKnoa = New Global.System.Data.DataColumn("ctteDegrNitOrgKnoa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteDegrNitOrgKnoa)
            Me.columnVelSedimNitOrg = New Global.System.Data.DataColumn("VelSedimNitOrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelSedimNitOrg)
            Me.columnctteNitrifAmo = New Global.System.Data.DataColumn("ctteNitrifAmo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteNitrifAmo)
            Me.columnctteDesnitrif = New Global.System.Data.DataColumn("ctteDesnitrif", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteDesnitrif)
            Me.columnCtteRespirFito = New Global.System.Data.DataColumn("CtteRespirFito", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtteRespirFito)
            Me.columnVelSedimFito = New Global.System.Data.DataColumn("VelSedimFito", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelSedimFito)
            Me.columnctteDegrFosOrg = New Global.System.Data.DataColumn("ctteDegrFosOrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteDegrFosOrg)
            Me.columnvelSedimFosOrg = New Global.System.Data.DataColumn("velSedimFosOrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvelSedimFosOrg)
            Me.columnradiacMedia = New Global.System.Data.DataColumn("radiacMedia", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnradiacMedia)
            Me.columnncVariacRadAtm = New Global.System.Data.DataColumn("ncVariacRadAtm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncVariacRadAtm)
            Me.columnFotoperiodo = New Global.System.Data.DataColumn("Fotoperiodo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFotoperiodo)
            Me.columnncVariacFotop = New Global.System.Data.DataColumn("ncVariacFotop", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncVariacFotop)
            Me.columnvelocViento = New Global.System.Data.DataColumn("velocViento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvelocViento)
            Me.columnncVariacVelocVto = New Global.System.Data.DataColumn("ncVariacVelocVto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncVariacVelocVto)
            Me.columnIsat = New Global.System.Data.DataColumn("Isat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsat)
            Me.columnKe = New Global.System.Data.DataColumn("Ke", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKe)
            Me.columnAlfaFit = New Global.System.Data.DataColumn("AlfaFit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfaFit)
            Me.columnKfosf = New Global.System.Data.DataColumn("Kfosf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKfosf)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnctteCrecimFito = New Global.System.Data.DataColumn("ctteCrecimFito", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctteCrecimFito)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngtCodOrigen, Me.columnCodEscenario}, true))
            Me.columngtCodOrigen.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMC_OxigenoDisueltoRow() As MC_OxigenoDisueltoRow
            Return CType(Me.NewRow,MC_OxigenoDisueltoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MC_OxigenoDisueltoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MC_OxigenoDisueltoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MC_OxigenoDisueltoRowChangedEvent) Is Nothing) Then
                RaiseEvent MC_OxigenoDisueltoRowChanged(Me, New MC_OxigenoDisueltoRowChangeEvent(CType(e.Row,MC_OxigenoDisueltoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
