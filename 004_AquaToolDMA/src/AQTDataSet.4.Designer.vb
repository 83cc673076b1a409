Option Strict Off
Option Explicit On

Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DemandaConsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DemandaConsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pAcuBombeoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpAcuBombeo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pAcuRecargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpAcuRecarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RKCoefRestrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRKCoefRestr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aGCUmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaGCUm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aGCU10aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaGCU10a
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_ElemRetornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_ElemRetorno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_CoefRetornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_CoefRetorno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_NPrioridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_NPrioridad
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
        Public ReadOnly Property OP_NivDemBomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_NivDemBom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OP_NpriBomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_NpriBom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DemandaConsRow
            Get
                Return CType(Me.Rows(index),DemandaConsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DemandaConsRowChanging As DemandaConsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DemandaConsRowChanged As DemandaConsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DemandaConsRowDeleting As DemandaConsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DemandaConsRowDeleted As DemandaConsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDemandaConsRow(ByVal row As DemandaConsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDemandaConsRow( _
                    ByVal pAccElemBombeo As Integer,  _
                    ByVal pParContBombeo As Integer,  _
                    ByVal pAccElemRecarga As Integer,  _
                    ByVal aGC10A As Single,  _
                    ByVal aGC2A As Single,  _
                    ByVal aGC1A As Single,  _
                    ByVal aGFAFA As Single,  _
                    ByVal aGFAFM As Single,  _
                    ByVal aGFM As Single,  _
                    ByVal gtQMaxBombeo As Single,  _
                    ByVal gtCodDTM As Short,  _
                    ByVal gtValUmbPC As Single,  _
                    ByVal CodElemento As Integer,  _
                    ByVal CodEscenario As Integer,  _
                    ByVal pAcuBombeo As Integer,  _
                    ByVal pAcuRecarga As Integer,  _
                    ByVal RKCoefRestr As Double,  _
                    ByVal aGCUm As Integer,  _
                    ByVal aGCU10a As Integer,  _
                    ByVal OP_N1 As Short,  _
                    ByVal OP_N2 As Short,  _
                    ByVal OP_N3 As Short,  _
                    ByVal OP_ElemRetorno As Short,  _
                    ByVal OP_CoefRetorno As Single,  _
                    ByVal OP_NPrioridad As Short,  _
                    ByVal gtIndAlarma As Integer,  _
                    ByVal OP_NivDemBom As Double,  _
                    ByVal OP_NpriBom As Integer) As DemandaConsRow
            Dim rowDemandaConsRow As DemandaConsRow = CType(Me.NewRow,DemandaConsRow)
            Dim columnValuesArray() As Object = New Object() {pAccElemBombeo, pParContBombeo, pAccElemRecarga, aGC10A, aGC2A, aGC1A, aGFAFA, aGFAFM, aGFM, gtQMaxBombeo, gtCodDTM, gtValUmbPC, CodElemento, CodEscenario, pAcuBombeo, pAcuRecarga, RKCoefRestr, aGCUm, aGCU10a, OP_N1, OP_N2, OP_N3, OP_ElemRetorno, OP_CoefRetorno, OP_NPrioridad, gtIndAlarma, OP_NivDemBom, OP_NpriBom}
            rowDemandaConsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDemandaConsRow)
            Return rowDemandaConsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodElementoCodEscenario(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As DemandaConsRow
            Return CType(Me.Rows.Find(New Object() {CodElemento, CodEscenario}),DemandaConsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DemandaConsDataTable = CType(MyBase.Clone,DemandaConsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DemandaConsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpAccElemBombeo = MyBase.Columns("pAccElemBombeo")
            Me.columnpParContBombeo = MyBase.Columns("pParContBombeo")
            Me.columnpAccElemRecarga = MyBase.Columns("pAccElemRecarga")
            Me.columnaGC10A = MyBase.Columns("aGC10A")
            Me.columnaGC2A = MyBase.Columns("aGC2A")
            Me.columnaGC1A = MyBase.Columns("aGC1A")
            Me.columnaGFAFA = MyBase.Columns("aGFAFA")
            Me.columnaGFAFM = MyBase.Columns("aGFAFM")
            Me.columnaGFM = MyBase.Columns("aGFM")
            Me.columngtQMaxBombeo = MyBase.Columns("gtQMaxBombeo")
            Me.columngtCodDTM = MyBase.Columns("gtCodDTM")
            Me.columngtValUmbPC = MyBase.Columns("gtValUmbPC")
            Me.columnCodElemento = MyBase.Columns("CodElemento")
            Me.columnCodEscenario = MyBase.Columns("CodEscenario")
            Me.columnpAcuBombeo = MyBase.Columns("pAcuBombeo")
            Me.columnpAcuRecarga = MyBase.Columns("pAcuRecarga")
            Me.columnRKCoefRestr = MyBase.Columns("RKCoefRestr")
            Me.columnaGCUm = MyBase.Columns("aGCUm")
            Me.columnaGCU10a = MyBase.Columns("aGCU10a")
            Me.columnOP_N1 = MyBase.Columns("OP_N1")
            Me.columnOP_N2 = MyBase.Columns("OP_N2")
            Me.columnOP_N3 = MyBase.Columns("OP_N3")
            Me.columnOP_ElemRetorno = MyBase.Columns("OP_ElemRetorno")
            Me.columnOP_CoefRetorno = MyBase.Columns("OP_CoefRetorno")
            Me.columnOP_NPrioridad = MyBase.Columns("OP_NPrioridad")
            Me.columngtIndAlarma = MyBase.Columns("gtIndAlarma")
            Me.columnOP_NivDemBom = MyBase.Columns("OP_NivDemBom")
            Me.columnOP_NpriBom = MyBase.Columns("OP_NpriBom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpAccElemBombeo = New Global.System.Data.DataColumn("pAccElemBombeo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpAccElemBombeo)
            Me.columnpParContBombeo = New Global.System.Data.DataColumn("pParContBombeo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpParContBombeo)
            Me.columnpAccElemRecarga = New Global.System.Data.DataColumn("pAccElemRecarga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpAccElemRecarga)
            Me.columnaGC10A = New Global.System.Data.DataColumn("aGC10A", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGC10A)
            Me.columnaGC2A = New Global.System.Data.DataColumn("aGC2A", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGC2A)
            Me.columnaGC1A = New Global.System.Data.DataColumn("aGC1A", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGC1A)
            Me.columnaGFAFA = New Global.System.Data.DataColumn("aGFAFA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGFAFA)
            Me.columnaGFAFM = New Global.System.Data.DataColumn("aGFAFM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGFAFM)
            Me.columnaGFM = New Global.System.Data.DataColumn("aGFM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGFM)
            Me.columngtQMaxBombeo = New Global.System.Data.DataColumn("gtQMaxBombeo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtQMaxBombeo)
            Me.columngtCodDTM = New Global.System.Data.DataColumn("gtCodDTM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtCodDTM)
            Me.columngtValUmbPC = New Global.System.Data.DataColumn("gtValUmbPC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtValUmbPC)
            Me.columnCodElemento = New Global.System.Data.DataColumn("CodElemento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodElemento)
            Me.columnCodEscenario = New Global.System.Data.DataColumn("CodEscenario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEscenario)
            Me.columnpAcuBombeo = New Global.System.Data.DataColumn("pAcuBombeo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpAcuBombeo)
            Me.columnpAcuRecarga = New Global.System.Data.DataColumn("pAcuRecarga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpAcuRecarga)
            Me.columnRKCoefRestr = New Global.System.Data.DataColumn("RKCoefRestr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRKCoefRestr)
            Me.columnaGCUm = New Global.System.Data.DataColumn("aGCUm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGCUm)
            Me.columnaGCU10a = New Global.System.Data.DataColumn("aGCU10a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaGCU10a)
            Me.columnOP_N1 = New Global.System.Data.DataColumn("OP_N1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_N1)
            Me.columnOP_N2 = New Global.System.Data.DataColumn("OP_N2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_N2)
            Me.columnOP_N3 = New Global.System.Data.DataColumn("OP_N3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_N3)
            Me.columnOP_ElemRetorno = New Global.System.Data.DataColumn("OP_ElemRetorno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ElemRetorno)
            Me.columnOP_CoefRetorno = New Global.System.Data.DataColumn("OP_CoefRetorno", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_CoefRetorno)
            Me.columnOP_NPrioridad = New Global.System.Data.DataColumn("OP_NPrioridad", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_NPrioridad)
            Me.columngtIndAlarma = New Global.System.Data.DataColumn("gtIndAlarma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtIndAlarma)
            Me.columnOP_NivDemBom = New Global.System.Data.DataColumn("OP_NivDemBom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_NivDemBom)
            Me.columnOP_NpriBom = New Global.System.Data.DataColumn("OP_NpriBom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_NpriBom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodElemento, Me.columnCodEscenario}, true))
            Me.columnCodElemento.AllowDBNull = false
            Me.columnCodEscenario.AllowDBNull = false
            Me.columnRKCoefRestr.DefaultValue = CType(0,Double)
            Me.columnaGCUm.DefaultValue = CType(8,Integer)
            Me.columnaGCU10a.DefaultValue = CType(10,Integer)
            Me.columnOP_N1.DefaultValue = CType(50,Short)
            Me.columnOP_N2.DefaultValue = CType(70,Short)
            Me.columnOP_N3.DefaultValue = CType(90,Short)
            Me.columnOP_ElemRetorno.DefaultValue = CType(-1,Short)
            Me.columnOP_CoefRetorno.DefaultValue = CType(0,Single)
            Me.columnOP_NPrioridad.DefaultValue = CType(1,Short)
            Me.columngtIndAlarma.DefaultValue = CType(-1,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDemandaConsRow() As DemandaConsRow
            Return CType(Me.NewRow,DemandaConsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DemandaConsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DemandaConsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DemandaConsRowChanged(Me, New DemandaConsRowChangeEvent(CType(e.Row,DemandaConsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DemandaConsRowChanging(Me, New DemandaConsRowChangeEvent(CType(e.Row,DemandaConsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DemandaConsRowDeleted(Me, New DemandaConsRowChangeEvent(CType(e.Row,DemandaConsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DemandaConsRowDeleting(Me, New DemandaConsRowChangeEvent(CType(e.Row,DemandaConsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDemandaConsRow(ByVal row As DemandaConsRow)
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
            attribute2.FixedValue = "DemandaConsDataTable"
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
    Partial Public Class ElemRetornoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ElemRetornoRow)
        
        Private columnpNombre As Global.System.Data.DataColumn
        
        Private columnpNudoConecta As Global.System.Data.DataColumn
        
        Private columnCodElemento As Global.System.Data.DataColumn
        
        Private columnCodEscenario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElemRetorno"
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
        Public ReadOnly Property pNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pNudoConectaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpNudoConecta
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
