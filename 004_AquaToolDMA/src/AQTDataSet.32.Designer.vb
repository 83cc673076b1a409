Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EscenarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of EscenarioRow)
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        Private columnNomModelo As Global.System.Data.DataColumn
        
        Private columnNomEscenario As Global.System.Data.DataColumn
        
        Private columnTipoModelo As Global.System.Data.DataColumn
        
        Private columnCodNudoFinal As Global.System.Data.DataColumn
        
        Private columnArchTopo As Global.System.Data.DataColumn
        
        Private columnPathEscenario As Global.System.Data.DataColumn
        
        Private columnArchAport As Global.System.Data.DataColumn
        
        Private columnArchResul As Global.System.Data.DataColumn
        
        Private columnAgnio1 As Global.System.Data.DataColumn
        
        Private columnNumAgnios As Global.System.Data.DataColumn
        
        Private columnSimulaGescal As Global.System.Data.DataColumn
        
        Private columnDatosAportacionesSimGes As Global.System.Data.DataColumn
        
        Private columnDatosAportacionesGesCal As Global.System.Data.DataColumn
        
        Private columnSimulaSimRisk As Global.System.Data.DataColumn
        
        Private columnDatosAportacionesOptiGes As Global.System.Data.DataColumn
        
        Private columnSimulaOptiges As Global.System.Data.DataColumn
        
        Private columnOTTamOpti As Global.System.Data.DataColumn
        
        Private columnOTNumOpti As Global.System.Data.DataColumn
        
        Private columnOTPerDatosInt As Global.System.Data.DataColumn
        
        Private columnOTKConducciones As Global.System.Data.DataColumn
        
        Private columnOTKDemandas As Global.System.Data.DataColumn
        
        Private columnOTKByPass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTKByPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTKByPass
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EscenarioRow
            Get
                Return CType(Me.Rows(index),EscenarioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EscenarioRowChanging As EscenarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EscenarioRowChanged As EscenarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EscenarioRowDeleting As EscenarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EscenarioRowDeleted As EscenarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEscenarioRow(ByVal row As EscenarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEscenarioRow( _
                    ByVal NomModelo As String,  _
                    ByVal NomEscenario As String,  _
                    ByVal TipoModelo As Integer,  _
                    ByVal CodNudoFinal As Integer,  _
                    ByVal ArchTopo As String,  _
                    ByVal PathEscenario As String,  _
                    ByVal ArchAport As String,  _
                    ByVal ArchResul As String,  _
                    ByVal Agnio1 As Short,  _
                    ByVal NumAgnios As Short,  _
                    ByVal SimulaGescal As Boolean,  _
                    ByVal DatosAportacionesSimGes As Short,  _
                    ByVal DatosAportacionesGesCal As Short,  _
                    ByVal SimulaSimRisk As Boolean,  _
                    ByVal DatosAportacionesOptiGes As Short,  _
                    ByVal SimulaOptiges As Boolean,  _
                    ByVal OTTamOpti As Integer,  _
                    ByVal OTNumOpti As Integer,  _
                    ByVal OTPerDatosInt As Integer,  _
                    ByVal OTKConducciones As Integer,  _
                    ByVal OTKDemandas As Integer,  _
                    ByVal OTKByPass As Integer) As EscenarioRow
            Dim rowEscenarioRow As EscenarioRow = CType(Me.NewRow,EscenarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NomModelo, NomEscenario, TipoModelo, CodNudoFinal, ArchTopo, PathEscenario, ArchAport, ArchResul, Agnio1, NumAgnios, SimulaGescal, DatosAportacionesSimGes, DatosAportacionesGesCal, SimulaSimRisk, DatosAportacionesOptiGes, SimulaOptiges, OTTamOpti, OTNumOpti, OTPerDatosInt, OTKConducciones, OTKDemandas, OTKByPass}
            rowEscenarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEscenarioRow)
            Return rowEscenarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodEscenario(ByVal CodEscenario As Integer) As EscenarioRow
            Return CType(Me.Rows.Find(New Object() {CodEscenario}),EscenarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EscenarioDataTable = CType(MyBase.Clone,EscenarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EscenarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnNomModelo = MyBase.Columns("NomModelo")
            Me.columnNomEscenario = MyBase.Columns("NomEscenario")
            Me.columnTipoModelo = MyBase.Columns("TipoModelo")
            Me.columnCodNudoFinal = MyBase.Columns("CodNudoFinal")
            Me.columnArchTopo = MyBase.Columns("ArchTopo")
            Me.columnPathEscenario = MyBase.Columns("PathEscenario")
            Me.columnArchAport = MyBase.Columns("ArchAport")
            Me.columnArchResul = MyBase.Columns("ArchResul")
            Me.columnAgnio1 = MyBase.Columns("Agnio1")
            Me.columnNumAgnios = MyBase.Columns("NumAgnios")
            Me.columnSimulaGescal = MyBase.Columns("SimulaGescal")
            Me.columnDatosAportacionesSimGes = MyBase.Columns("DatosAportacionesSimGes")
            Me.columnDatosAportacionesGesCal = MyBase.Columns("DatosAportacionesGesCal")
            Me.columnSimulaSimRisk = MyBase.Columns("SimulaSimRisk")
            Me.columnDatosAportacionesOptiGes = MyBase.Columns("DatosAportacionesOptiGes")
            Me.columnSimulaOptiges = MyBase.Columns("SimulaOptiges")
            Me.columnOTTamOpti = MyBase.Columns("OTTamOpti")
            Me.columnOTNumOpti = MyBase.Columns("OTNumOpti")
            Me.columnOTPerDatosInt = MyBase.Columns("OTPerDatosInt")
            Me.columnOTKConducciones = MyBase.Columns("OTKConducciones")
            Me.columnOTKDemandas = MyBase.Columns("OTKDemandas")
            Me.columnOTKByPass = MyBase.Columns("OTKByPass")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnNomModelo = New Global.System.Data.DataColumn("NomModelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomModelo)
            Me.columnNomEscenario = New Global.System.Data.DataColumn("NomEscenario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomEscenario)
            Me.columnTipoModelo = New Global.System.Data.DataColumn("TipoModelo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoModelo)
            Me.columnCodNudoFinal = New Global.System.Data.DataColumn("CodNudoFinal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNudoFinal)
            Me.columnArchTopo = New Global.System.Data.DataColumn("ArchTopo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchTopo)
            Me.columnPathEscenario = New Global.System.Data.DataColumn("PathEscenario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPathEscenario)
            Me.columnArchAport = New Global.System.Data.DataColumn("ArchAport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchAport)
            Me.columnArchResul = New Global.System.Data.DataColumn("ArchResul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchResul)
            Me.columnAgnio1 = New Global.System.Data.DataColumn("Agnio1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgnio1)
            Me.columnNumAgnios = New Global.System.Data.DataColumn("NumAgnios", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumAgnios)
            Me.columnSimulaGescal = New Global.System.Data.DataColumn("SimulaGescal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulaGescal)
            Me.columnDatosAportacionesSimGes = New Global.System.Data.DataColumn("DatosAportacionesSimGes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosAportacionesSimGes)
            Me.columnDatosAportacionesGesCal = New Global.System.Data.DataColumn("DatosAportacionesGesCal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosAportacionesGesCal)
            Me.columnSimulaSimRisk = New Global.System.Data.DataColumn("SimulaSimRisk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulaSimRisk)
            Me.columnDatosAportacionesOptiGes = New Global.System.Data.DataColumn("DatosAportacionesOptiGes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosAportacionesOptiGes)
            Me.columnSimulaOptiges = New Global.System.Data.DataColumn("SimulaOptiges", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulaOptiges)
            Me.columnOTTamOpti = New Global.System.Data.DataColumn("OTTamOpti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTTamOpti)
            Me.columnOTNumOpti = New Global.System.Data.DataColumn("OTNumOpti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTNumOpti)
            Me.columnOTPerDatosInt = New Global.System.Data.DataColumn("OTPerDatosInt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTPerDatosInt)
            Me.columnOTKConducciones = New Global.System.Data.DataColumn("OTKConducciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTKConducciones)
            Me.columnOTKDemandas = New Global.System.Data.DataColumn("OTKDemandas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTKDemandas)
            Me.columnOTKByPass = New Global.System.Data.DataColumn("OTKByPass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTKByPass)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodEscenario}, true))
            Me.columnCodEscenario.AutoIncrement = true
            Me.columnCodEscenario.AllowDBNull = false
            Me.columnCodEscenario.Unique = true
            Me.columnNomModelo.MaxLength = 50
            Me.columnNomEscenario.MaxLength = 100
            Me.columnArchTopo.MaxLength = 255
            Me.columnPathEscenario.MaxLength = 255
            Me.columnArchAport.DefaultValue = CType("simges.apo",String)
            Me.columnArchAport.MaxLength = 255
            Me.columnArchResul.MaxLength = 255
            Me.columnSimulaGescal.DefaultValue = CType(false,Boolean)
            Me.columnDatosAportacionesSimGes.DefaultValue = CType(3,Short)
            Me.columnDatosAportacionesGesCal.DefaultValue = CType(3,Short)
            Me.columnSimulaSimRisk.DefaultValue = CType(false,Boolean)
            Me.columnDatosAportacionesOptiGes.DefaultValue = CType(2,Short)
            Me.columnSimulaOptiges.DefaultValue = CType(false,Boolean)
            Me.columnOTTamOpti.DefaultValue = CType(0,Integer)
            Me.columnOTNumOpti.DefaultValue = CType(0,Integer)
            Me.columnOTPerDatosInt.DefaultValue = CType(0,Integer)
            Me.columnOTKConducciones.DefaultValue = CType(20000,Integer)
            Me.columnOTKDemandas.DefaultValue = CType(10000,Integer)
            Me.columnOTKByPass.DefaultValue = CType(1,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEscenarioRow() As EscenarioRow
            Return CType(Me.NewRow,EscenarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EscenarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EscenarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EscenarioRowChanged(Me, New EscenarioRowChangeEvent(CType(e.Row,EscenarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EscenarioRowChanging(Me, New EscenarioRowChangeEvent(CType(e.Row,EscenarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EscenarioRowDeleted(Me, New EscenarioRowChangeEvent(CType(e.Row,EscenarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EscenarioRowDeleting(Me, New EscenarioRowChangeEvent(CType(e.Row,EscenarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEscenarioRow(ByVal row As EscenarioRow)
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
            attribute2.FixedValue = "EscenarioDataTable"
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
    Partial Public Class VersionDataTable
        Inherits Global.System.Data.TypedTableBase(Of VersionRow)
        
        Private columnBaseDatos As Global.System.Data.DataColumn
        
        Private columnSimges As Global.System.Data.DataColumn
        
        Private columnGescal As Global.System.Data.DataColumn
        
        Private columnImportadorDatos As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Version"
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
        Public ReadOnly Property BaseDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseDatos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SimgesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GescalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGescal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportadorDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportadorDatos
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VersionRow
            Get
                Return CType(Me.Rows(index),VersionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VersionRowChanging As VersionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VersionRowChanged As VersionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VersionRowDeleting As VersionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VersionRowDeleted As VersionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVersionRow(ByVal row As VersionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVersionRow(ByVal BaseDatos As Single, ByVal Simges As Single, ByVal Gescal As Single, ByVal ImportadorDatos As Integer) As VersionRow
            Dim rowVersionRow As VersionRow = CType(Me.NewRow,VersionRow)
            Dim columnValuesArray() As Object = New Object() {BaseDatos, Simges, Gescal, ImportadorDatos}
            rowVersionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVersionRow)
            Return rowVersionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VersionDataTable = CType(MyBase.Clone,VersionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VersionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBaseDatos = MyBase.Columns("BaseDatos")
            Me.columnSimges = MyBase.Columns("Simges")
            Me.columnGescal = MyBase.Columns("Gescal")
            Me.columnImportadorDatos = MyBase.Columns("ImportadorDatos")
        End Sub
        
    End Class
    
End Class
