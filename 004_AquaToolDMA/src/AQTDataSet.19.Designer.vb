Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MC_TemperaturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_TemperaturaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MC_TemperaturaDataTable = CType(MyBase.Clone, MC_TemperaturaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MC_TemperaturaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngtCodOrigen = MyBase.Columns("gtCodOrigen")
            Me.columntempBase = MyBase.Columns("tempBase")
            Me.columnnumeroCurva = MyBase.Columns("numeroCurva")
            Me.columnCoefIntercCalor = MyBase.Columns("CoefIntercCalor")
            Me.columnEpiHipolimnion = MyBase.Columns("EpiHipolimnion")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnHSW = MyBase.Columns("HSW")
            Me.columnncHSW = MyBase.Columns("ncHSW")
            Me.columnTaire = MyBase.Columns("Taire")
            Me.columnncTaire = MyBase.Columns("ncTaire")
            Me.columnHumRel = MyBase.Columns("HumRel")
            Me.columnncHumRel = MyBase.Columns("ncHumRel")
            Me.columnNub = MyBase.Columns("Nub")
            Me.columnncNub = MyBase.Columns("ncNub")
            Me.columnVelViento = MyBase.Columns("VelViento")
            Me.columnncVelViento = MyBase.Columns("ncVelViento")
            Me.columnKeLum = MyBase.Columns("KeLum")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngtCodOrigen = New Global.System.Data.DataColumn("gtCodOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtCodOrigen)
            Me.columntempBase = New Global.System.Data.DataColumn("tempBase", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempBase)
            Me.columnnumeroCurva = New Global.System.Data.DataColumn("numeroCurva", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroCurva)
            Me.columnCoefIntercCalor = New Global.System.Data.DataColumn("CoefIntercCalor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoefIntercCalor)
            Me.columnEpiHipolimnion = New Global.System.Data.DataColumn("EpiHipolimnion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEpiHipolimnion)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnHSW = New Global.System.Data.DataColumn("HSW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSW)
            Me.columnncHSW = New Global.System.Data.DataColumn("ncHSW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncHSW)
            Me.columnTaire = New Global.System.Data.DataColumn("Taire", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaire)
            Me.columnncTaire = New Global.System.Data.DataColumn("ncTaire", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncTaire)
            Me.columnHumRel = New Global.System.Data.DataColumn("HumRel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumRel)
            Me.columnncHumRel = New Global.System.Data.DataColumn("ncHumRel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncHumRel)
            Me.columnNub = New Global.System.Data.DataColumn("Nub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNub)
            Me.columnncNub = New Global.System.Data.DataColumn("ncNub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncNub)
            Me.columnVelViento = New Global.System.Data.DataColumn("VelViento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelViento)
            Me.columnncVelViento = New Global.System.Data.DataColumn("ncVelViento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnncVelViento)
            Me.columnKeLum = New Global.System.Data.DataColumn("KeLum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeLum)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngtCodOrigen, Me.columnEpiHipolimnion, Me.columnCodEscenario}, true))
            Me.columngtCodOrigen.AllowDBNull = false
            Me.columnEpiHipolimnion.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
            Me.columnHSW.DefaultValue = CType(125,Double)
            Me.columnncHSW.DefaultValue = CType(1,Integer)
            Me.columnTaire.DefaultValue = CType(15,Double)
            Me.columnncTaire.DefaultValue = CType(1,Integer)
            Me.columnHumRel.DefaultValue = CType(60,Double)
            Me.columnncHumRel.DefaultValue = CType(1,Integer)
            Me.columnNub.DefaultValue = CType(0.4,Double)
            Me.columnncNub.DefaultValue = CType(1,Integer)
            Me.columnVelViento.DefaultValue = CType(3,Double)
            Me.columnncVelViento.DefaultValue = CType(1,Integer)
            Me.columnKeLum.DefaultValue = CType(0.3,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMC_TemperaturaRow() As MC_TemperaturaRow
            Return CType(Me.NewRow,MC_TemperaturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MC_TemperaturaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MC_TemperaturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MC_TemperaturaRowChangedEvent) Is Nothing) Then
                RaiseEvent MC_TemperaturaRowChanged(Me, New MC_TemperaturaRowChangeEvent(CType(e.Row,MC_TemperaturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MC_TemperaturaRowChangingEvent) Is Nothing) Then
                RaiseEvent MC_TemperaturaRowChanging(Me, New MC_TemperaturaRowChangeEvent(CType(e.Row,MC_TemperaturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MC_TemperaturaRowDeletedEvent) Is Nothing) Then
                RaiseEvent MC_TemperaturaRowDeleted(Me, New MC_TemperaturaRowChangeEvent(CType(e.Row,MC_TemperaturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MC_TemperaturaRowDeletingEvent) Is Nothing) Then
                RaiseEvent MC_TemperaturaRowDeleting(Me, New MC_TemperaturaRowChangeEvent(CType(e.Row,MC_TemperaturaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMC_TemperaturaRow(ByVal row As MC_TemperaturaRow)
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
            attribute2.FixedValue = "MC_TemperaturaDataTable"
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
        
        Private Sub MC_TemperaturaDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.HSWColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MCDatosGeneralesContaminantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of MCDatosGeneralesContaminantesRow)
        
        Private columnIdCont As Global.System.Data.DataColumn
        
        Private columnNombreContaminante As Global.System.Data.DataColumn
        
        Private columnValorTectaContaminante As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        Private columnfiltroModTemp As Global.System.Data.DataColumn
        
        Private columnfiltroModOD As Global.System.Data.DataColumn
        
        Private columnfiltroModNitrogeno As Global.System.Data.DataColumn
        
        Private columnfiltroModFito As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MCDatosGeneralesContaminantes"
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
        Public ReadOnly Property IdContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NombreContaminanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreContaminante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValorTectaContaminanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorTectaContaminante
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
        Public ReadOnly Property filtroModTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiltroModTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property filtroModODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiltroModOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property filtroModNitrogenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiltroModNitrogeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property filtroModFitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiltroModFito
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MCDatosGeneralesContaminantesRow
            Get
                Return CType(Me.Rows(index),MCDatosGeneralesContaminantesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MCDatosGeneralesContaminantesRowChanging As MCDatosGeneralesContaminantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MCDatosGeneralesContaminantesRowChanged As MCDatosGeneralesContaminantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MCDatosGeneralesContaminantesRowDeleting As MCDatosGeneralesContaminantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MCDatosGeneralesContaminantesRowDeleted As MCDatosGeneralesContaminantesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMCDatosGeneralesContaminantesRow(ByVal row As MCDatosGeneralesContaminantesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMCDatosGeneralesContaminantesRow(ByVal IdCont As Integer, ByVal NombreContaminante As String, ByVal ValorTectaContaminante As Double, ByVal CodEscenario As Integer, ByVal filtroModTemp As Boolean, ByVal filtroModOD As Boolean, ByVal filtroModNitrogeno As Boolean, ByVal filtroModFito As Boolean) As MCDatosGeneralesContaminantesRow
            Dim rowMCDatosGeneralesContaminantesRow As MCDatosGeneralesContaminantesRow = CType(Me.NewRow,MCDatosGeneralesContaminantesRow)
            Dim columnValuesArray() As Object = New Object() {IdCont, NombreContaminante, ValorTectaContaminante, CodEscenario, filtroModTemp, filtroModOD, filtroModNitrogeno, filtroModFito}
            rowMCDatosGeneralesContaminantesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMCDatosGeneralesContaminantesRow)
            Return rowMCDatosGeneralesContaminantesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdContCodEscenario(ByVal IdCont As Integer, ByVal CodEscenario As Integer) As MCDatosGeneralesContaminantesRow
            Return CType(Me.Rows.Find(New Object() {IdCont, CodEscenario}),MCDatosGeneralesContaminantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MCDatosGeneralesContaminantesDataTable = CType(MyBase.Clone, MCDatosGeneralesContaminantesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MCDatosGeneralesContaminantesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIdCont = MyBase.Columns("IdCont")
            Me.columnNombreContaminante = MyBase.Columns("NombreContaminante")
            Me.columnValorTectaContaminante = MyBase.Columns("ValorTectaContaminante")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnfiltroModTemp = MyBase.Columns("filtroModTemp")
            Me.columnfiltroModOD = MyBase.Columns("filtroModOD")
            Me.columnfiltroModNitrogeno = MyBase.Columns("filtroModNitrogeno")
            Me.columnfiltroModFito = MyBase.Columns("filtroModFito")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdCont = New Global.System.Data.DataColumn("IdCont", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCont)
            Me.columnNombreContaminante = New Global.System.Data.DataColumn("NombreContaminante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreContaminante)
            Me.columnValorTectaContaminante = New Global.System.Data.DataColumn("ValorTectaContaminante", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorTectaContaminante)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnfiltroModTemp = New Global.System.Data.DataColumn("filtroModTemp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiltroModTemp)
            Me.columnfiltroModOD = New Global.System.Data.DataColumn("filtroModOD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiltroModOD)
            Me.columnfiltroModNitrogeno = New Global.System.Data.DataColumn("filtroModNitrogeno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiltroModNitrogeno)
            Me.columnfiltroModFito = New Global.System.Data.DataColumn("filtroModFito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiltroModFito)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdCont, Me.columnCodEscenario}, true))
            Me.columnIdCont.AllowDBNull = false
            Me.columnNombreContaminante.MaxLength = 100
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMCDatosGeneralesContaminantesRow() As MCDatosGeneralesContaminantesRow
            Return CType(Me.NewRow,MCDatosGeneralesContaminantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MCDatosGeneralesContaminantesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MCDatosGeneralesContaminantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MCDatosGeneralesContaminantesRowChangedEvent) Is Nothing) Then
                RaiseEvent MCDatosGeneralesContaminantesRowChanged(Me, New MCDatosGeneralesContaminantesRowChangeEvent(CType(e.Row,MCDatosGeneralesContaminantesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
