Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MC_DepuracionDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_DepuracionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MC_DepuracionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodOrigen = MyBase.Columns("codOrigen")
            Me.columnTipoContam = MyBase.Columns("TipoContam")
            Me.columnconcSalida = MyBase.Columns("concSalida")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodOrigen = New Global.System.Data.DataColumn("codOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodOrigen)
            Me.columnTipoContam = New Global.System.Data.DataColumn("TipoContam", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoContam)
            Me.columnconcSalida = New Global.System.Data.DataColumn("concSalida", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcSalida)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodOrigen, Me.columnTipoContam, Me.columnCodEscenario}, true))
            Me.columncodOrigen.AllowDBNull = false
            Me.columnTipoContam.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMC_DepuracionRow() As MC_DepuracionRow
            Return CType(Me.NewRow,MC_DepuracionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MC_DepuracionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MC_DepuracionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MC_DepuracionRowChangedEvent) Is Nothing) Then
                RaiseEvent MC_DepuracionRowChanged(Me, New MC_DepuracionRowChangeEvent(CType(e.Row,MC_DepuracionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MC_DepuracionRowChangingEvent) Is Nothing) Then
                RaiseEvent MC_DepuracionRowChanging(Me, New MC_DepuracionRowChangeEvent(CType(e.Row,MC_DepuracionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MC_DepuracionRowDeletedEvent) Is Nothing) Then
                RaiseEvent MC_DepuracionRowDeleted(Me, New MC_DepuracionRowChangeEvent(CType(e.Row,MC_DepuracionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MC_DepuracionRowDeletingEvent) Is Nothing) Then
                RaiseEvent MC_DepuracionRowDeleting(Me, New MC_DepuracionRowChangeEvent(CType(e.Row,MC_DepuracionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMC_DepuracionRow(ByVal row As MC_DepuracionRow)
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
            attribute2.FixedValue = "MC_DepuracionDataTable"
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
    Partial Public Class MC_DGConduccionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of MC_DGConduccionesRow)
        
        Private columngtCodOrigen As Global.System.Data.DataColumn
        
        Private columnseSimula As Global.System.Data.DataColumn
        
        Private columnresultParciales As Global.System.Data.DataColumn
        
        Private columndispersion As Global.System.Data.DataColumn
        
        Private columnlongitud As Global.System.Data.DataColumn
        
        Private columndifCalculo As Global.System.Data.DataColumn
        
        Private columnFormHidraul As Global.System.Data.DataColumn
        
        Private columncoefHidraul As Global.System.Data.DataColumn
        
        Private columnanchoExpHidraul As Global.System.Data.DataColumn
        
        Private columnpteSoCoefHidaul As Global.System.Data.DataColumn
        
        Private columnpteTrExpHidraul As Global.System.Data.DataColumn
        
        Private columnsalinInicio As Global.System.Data.DataColumn
        
        Private columnsalinFinal As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        Private columnSimulaContDifusa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MC_DGConducciones"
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
        Public ReadOnly Property seSimulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseSimula
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property resultParcialesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresultParciales
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dispersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndispersion
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property longitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlongitud
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property difCalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndifCalculo
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormHidraulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormHidraul
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coefHidraulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoefHidraul
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anchoExpHidraulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanchoExpHidraul
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pteSoCoefHidaulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpteSoCoefHidaul
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pteTrExpHidraulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpteTrExpHidraul
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salinInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalinInicio
            End Get
        End Property
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salinFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalinFinal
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
        Public ReadOnly Property SimulaContDifusaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimulaContDifusa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MC_DGConduccionesRow
            Get
                Return CType(Me.Rows(index),MC_DGConduccionesRow)
            End Get
        End Property
        
         <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGConduccionesRowChanging As MC_DGConduccionesRowChangeEventHandler
        
         <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGConduccionesRowChanged As MC_DGConduccionesRowChangeEventHandler
        
         <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGConduccionesRowDeleting As MC_DGConduccionesRowChangeEventHandler
        
         <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MC_DGConduccionesRowDeleted As MC_DGConduccionesRowChangeEventHandler
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMC_DGConduccionesRow(ByVal row As MC_DGConduccionesRow)
            Me.Rows.Add(row)
        End Sub
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMC_DGConduccionesRow( _
                    ByVal gtCodOrigen As Integer,  _
                    ByVal seSimula As Byte,  _
                    ByVal resultParciales As Boolean,  _
                    ByVal dispersion As Double,  _
                    ByVal longitud As Double,  _
                    ByVal difCalculo As Double,  _
                    ByVal FormHidraul As Byte,  _
                    ByVal coefHidraul As Double,  _
                    ByVal anchoExpHidraul As Double,  _
                    ByVal pteSoCoefHidaul As Double,  _
                    ByVal pteTrExpHidraul As Double,  _
                    ByVal salinInicio As Integer,  _
                    ByVal salinFinal As Double,  _
                    ByVal CodEscenario As Integer,  _
                    ByVal SimulaContDifusa As Boolean) As MC_DGConduccionesRow
            Dim rowMC_DGConduccionesRow As MC_DGConduccionesRow = CType(Me.NewRow,MC_DGConduccionesRow)
            Dim columnValuesArray() As Object = New Object() {gtCodOrigen, seSimula, resultParciales, dispersion, longitud, difCalculo, FormHidraul, coefHidraul, anchoExpHidraul, pteSoCoefHidaul, pteTrExpHidraul, salinInicio, salinFinal, CodEscenario, SimulaContDifusa}
            rowMC_DGConduccionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMC_DGConduccionesRow)
            Return rowMC_DGConduccionesRow
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBygtCodOrigen(ByVal gtCodOrigen As Integer) As MC_DGConduccionesRow
            Return CType(Me.Rows.Find(New Object() {gtCodOrigen}),MC_DGConduccionesRow)
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MC_DGConduccionesDataTable = CType(MyBase.Clone,MC_DGConduccionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MC_DGConduccionesDataTable()
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngtCodOrigen = MyBase.Columns("gtCodOrigen")
            Me.columnseSimula = MyBase.Columns("seSimula")
            Me.columnresultParciales = MyBase.Columns("resultParciales")
            Me.columndispersion = MyBase.Columns("dispersion")
            Me.columnlongitud = MyBase.Columns("longitud")
            Me.columndifCalculo = MyBase.Columns("difCalculo")
            Me.columnFormHidraul = MyBase.Columns("FormHidraul")
            Me.columncoefHidraul = MyBase.Columns("coefHidraul")
            Me.columnanchoExpHidraul = MyBase.Columns("anchoExpHidraul")
            Me.columnpteSoCoefHidaul = MyBase.Columns("pteSoCoefHidaul")
            Me.columnpteTrExpHidraul = MyBase.Columns("pteTrExpHidraul")
            Me.columnsalinInicio = MyBase.Columns("salinInicio")
            Me.columnsalinFinal = MyBase.Columns("salinFinal")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnSimulaContDifusa = MyBase.Columns("SimulaContDifusa")
        End Sub
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngtCodOrigen = New Global.System.Data.DataColumn("gtCodOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtCodOrigen)
            Me.columnseSimula = New Global.System.Data.DataColumn("seSimula", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseSimula)
            Me.columnresultParciales = New Global.System.Data.DataColumn("resultParciales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresultParciales)
            Me.columndispersion = New Global.System.Data.DataColumn("dispersion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispersion)
            Me.columnlongitud = New Global.System.Data.DataColumn("longitud", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlongitud)
            Me.columndifCalculo = New Global.System.Data.DataColumn("difCalculo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndifCalculo)
            Me.columnFormHidraul = New Global.System.Data.DataColumn("FormHidraul", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormHidraul)
            Me.columncoefHidraul = New Global.System.Data.DataColumn("coefHidraul", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoefHidraul)
            Me.columnanchoExpHidraul = New Global.System.Data.DataColumn("anchoExpHidraul", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanchoExpHidraul)
            Me.columnpteSoCoefHidaul = New Global.System.Data.DataColumn("pteSoCoefHidaul", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpteSoCoefHidaul)
            Me.columnpteTrExpHidraul = New Global.System.Data.DataColumn("pteTrExpHidraul", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpteTrExpHidraul)
            Me.columnsalinInicio = New Global.System.Data.DataColumn("salinInicio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalinInicio)
            Me.columnsalinFinal = New Global.System.Data.DataColumn("salinFinal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalinFinal)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnSimulaContDifusa = New Global.System.Data.DataColumn("SimulaContDifusa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulaContDifusa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngtCodOrigen}, true))
            Me.columngtCodOrigen.AllowDBNull = false
            Me.columngtCodOrigen.Unique = true
            Me.columnCodEscenario.AllowDBNull = false
        End Sub
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMC_DGConduccionesRow() As MC_DGConduccionesRow
            Return CType(Me.NewRow,MC_DGConduccionesRow)
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MC_DGConduccionesRow(builder)
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MC_DGConduccionesRow)
        End Function
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MC_DGConduccionesRowChangedEvent) Is Nothing) Then
                RaiseEvent MC_DGConduccionesRowChanged(Me, New MC_DGConduccionesRowChangeEvent(CType(e.Row,MC_DGConduccionesRow), e.Action))
            End If
        End Sub
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MC_DGConduccionesRowChangingEvent) Is Nothing) Then
                RaiseEvent MC_DGConduccionesRowChanging(Me, New MC_DGConduccionesRowChangeEvent(CType(e.Row,MC_DGConduccionesRow), e.Action))
            End If
        End Sub
    End Class
    
End Class
