<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Demanda
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Demanda))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbSimGes = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.cmbIndicadores = New System.Windows.Forms.ComboBox
        Me.DemandaConsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.btnNuevo = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtGCU10a = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtGCUm = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbParamControl = New System.Windows.Forms.ComboBox
        Me.ParContBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbAcuiferosBom = New System.Windows.Forms.ComboBox
        Me.AcuBombeoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtgtValUmbPC = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbAccionesBom = New System.Windows.Forms.ComboBox
        Me.AccElemBombeoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtgtQMaxBombeo = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtaGC10A = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtaGC2A = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtaGC1A = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtaGFAFA = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtaGFAFM = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbAcuiferoRe = New System.Windows.Forms.ComboBox
        Me.AcuRecargaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbAccionesRe = New System.Windows.Forms.ComboBox
        Me.AccElemRecargaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtaGFM = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dwDemandaTotal = New System.Windows.Forms.DataGridView
        Me.MinMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Minimo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbSimRisk = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.dwCalcProb = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colProbTipoDato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colProbCodElemento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colProbCodEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RKEstadisticasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.dwRiesgoDemanda = New System.Windows.Forms.DataGridView
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipoDato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodElemento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtRKCoefRestr = New System.Windows.Forms.TextBox
        Me.tbOptiGes = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbParamControlOP = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmbAcuiferosBomOP = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmbAccionesBomOP = New System.Windows.Forms.ComboBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmbAcuiferoReOP = New System.Windows.Forms.ComboBox
        Me.cmbAccionesReOP = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.grpNiveles = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblNivel4 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblNivel3 = New System.Windows.Forms.Label
        Me.txtOP_N3 = New System.Windows.Forms.TextBox
        Me.lblNivel2 = New System.Windows.Forms.Label
        Me.txtOP_N2 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtOP_N1 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.dwOptDemandaTotal = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.RK_EstadisticasTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.RK_EstadisticasTableAdapter
        Me.lblOptNivelDemandaBombeo = New System.Windows.Forms.Label
        Me.lblOptPrioridadBombeo = New System.Windows.Forms.Label
        Me.txtOptNivelDemandaBombeo = New System.Windows.Forms.TextBox
        Me.txtOptPrioridadBombeo = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.tbSimGes.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.DemandaConsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ParContBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcuBombeoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccElemBombeoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AcuRecargaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccElemRecargaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dwDemandaTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSimRisk.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dwCalcProb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RKEstadisticasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dwRiesgoDemanda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbOptiGes.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.grpNiveles.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.dwOptDemandaTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbSimGes)
        Me.TabControl1.Controls.Add(Me.tbSimRisk)
        Me.TabControl1.Controls.Add(Me.tbOptiGes)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tbSimGes
        '
        Me.tbSimGes.Controls.Add(Me.GroupBox11)
        Me.tbSimGes.Controls.Add(Me.GroupBox9)
        Me.tbSimGes.Controls.Add(Me.GroupBox6)
        Me.tbSimGes.Controls.Add(Me.GroupBox5)
        Me.tbSimGes.Controls.Add(Me.GroupBox4)
        Me.tbSimGes.Controls.Add(Me.GroupBox3)
        Me.tbSimGes.Controls.Add(Me.GroupBox2)
        Me.tbSimGes.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.tbSimGes, "tbSimGes")
        Me.tbSimGes.Name = "tbSimGes"
        Me.tbSimGes.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.cmbIndicadores)
        Me.GroupBox11.Controls.Add(Me.btnNuevo)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'cmbIndicadores
        '
        Me.cmbIndicadores.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "gtIndAlarma", True))
        Me.cmbIndicadores.DisplayMember = "gtNombre"
        Me.cmbIndicadores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIndicadores.FormattingEnabled = True
        resources.ApplyResources(Me.cmbIndicadores, "cmbIndicadores")
        Me.cmbIndicadores.Name = "cmbIndicadores"
        Me.cmbIndicadores.ValueMember = "CodElemento"
        '
        'DemandaConsBindingSource
        '
        Me.DemandaConsBindingSource.AllowNew = False
        Me.DemandaConsBindingSource.DataMember = "DemandaCons"
        Me.DemandaConsBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnNuevo
        '
        resources.ApplyResources(Me.btnNuevo, "btnNuevo")
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.txtGCU10a)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.txtGCUm)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'txtGCU10a
        '
        Me.txtGCU10a.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGCU10a", True))
        resources.ApplyResources(Me.txtGCU10a, "txtGCU10a")
        Me.txtGCU10a.Name = "txtGCU10a"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'txtGCUm
        '
        Me.txtGCUm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGCUm", True))
        resources.ApplyResources(Me.txtGCUm, "txtGCUm")
        Me.txtGCUm.Name = "txtGCUm"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.cmbParamControl)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.cmbAcuiferosBom)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.txtgtValUmbPC)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.cmbAccionesBom)
        Me.GroupBox6.Controls.Add(Me.txtgtQMaxBombeo)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'cmbParamControl
        '
        Me.cmbParamControl.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pParContBombeo", True))
        Me.cmbParamControl.DataSource = Me.ParContBindingSource
        Me.cmbParamControl.DisplayMember = "Nombre"
        Me.cmbParamControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParamControl.FormattingEnabled = True
        resources.ApplyResources(Me.cmbParamControl, "cmbParamControl")
        Me.cmbParamControl.Name = "cmbParamControl"
        Me.cmbParamControl.ValueMember = "CodParCont"
        '
        'ParContBindingSource
        '
        Me.ParContBindingSource.DataMember = "TAuxParCont"
        Me.ParContBindingSource.DataSource = Me.AQTDataSet
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'cmbAcuiferosBom
        '
        Me.cmbAcuiferosBom.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAcuBombeo", True))
        Me.cmbAcuiferosBom.DataSource = Me.AcuBombeoBindingSource
        Me.cmbAcuiferosBom.DisplayMember = "NomElem"
        Me.cmbAcuiferosBom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcuiferosBom.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAcuiferosBom, "cmbAcuiferosBom")
        Me.cmbAcuiferosBom.Name = "cmbAcuiferosBom"
        Me.cmbAcuiferosBom.ValueMember = "CodElemento"
        '
        'AcuBombeoBindingSource
        '
        Me.AcuBombeoBindingSource.AllowNew = False
        Me.AcuBombeoBindingSource.DataMember = "TAuxEscElem"
        Me.AcuBombeoBindingSource.DataSource = Me.AQTDataSet
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txtgtValUmbPC
        '
        Me.txtgtValUmbPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "gtValUmbPC", True))
        resources.ApplyResources(Me.txtgtValUmbPC, "txtgtValUmbPC")
        Me.txtgtValUmbPC.Name = "txtgtValUmbPC"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'cmbAccionesBom
        '
        Me.cmbAccionesBom.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAccElemBombeo", True))
        Me.cmbAccionesBom.DataSource = Me.AccElemBombeoBindingSource
        Me.cmbAccionesBom.DisplayMember = "Nombre"
        Me.cmbAccionesBom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccionesBom.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAccionesBom, "cmbAccionesBom")
        Me.cmbAccionesBom.Name = "cmbAccionesBom"
        Me.cmbAccionesBom.ValueMember = "CodAcElem"
        '
        'AccElemBombeoBindingSource
        '
        Me.AccElemBombeoBindingSource.DataMember = "TAuxAccElem"
        Me.AccElemBombeoBindingSource.DataSource = Me.AQTDataSet
        '
        'txtgtQMaxBombeo
        '
        Me.txtgtQMaxBombeo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "gtQMaxBombeo", True))
        resources.ApplyResources(Me.txtgtQMaxBombeo, "txtgtQMaxBombeo")
        Me.txtgtQMaxBombeo.Name = "txtgtQMaxBombeo"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.txtaGC10A)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.txtaGC2A)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.txtaGC1A)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'txtaGC10A
        '
        Me.txtaGC10A.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGC10A", True))
        resources.ApplyResources(Me.txtaGC10A, "txtaGC10A")
        Me.txtaGC10A.Name = "txtaGC10A"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'txtaGC2A
        '
        Me.txtaGC2A.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGC2A", True))
        resources.ApplyResources(Me.txtaGC2A, "txtaGC2A")
        Me.txtaGC2A.Name = "txtaGC2A"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'txtaGC1A
        '
        Me.txtaGC1A.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGC1A", True))
        resources.ApplyResources(Me.txtaGC1A, "txtaGC1A")
        Me.txtaGC1A.Name = "txtaGC1A"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.txtaGFAFA)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.txtaGFAFM)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'txtaGFAFA
        '
        Me.txtaGFAFA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGFAFA", True))
        resources.ApplyResources(Me.txtaGFAFA, "txtaGFAFA")
        Me.txtaGFAFA.Name = "txtaGFAFA"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'txtaGFAFM
        '
        Me.txtaGFAFM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGFAFM", True))
        resources.ApplyResources(Me.txtaGFAFM, "txtaGFAFM")
        Me.txtaGFAFM.Name = "txtaGFAFM"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cmbAcuiferoRe)
        Me.GroupBox3.Controls.Add(Me.cmbAccionesRe)
        Me.GroupBox3.Controls.Add(Me.Label7)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'cmbAcuiferoRe
        '
        Me.cmbAcuiferoRe.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAcuRecarga", True))
        Me.cmbAcuiferoRe.DataSource = Me.AcuRecargaBindingSource
        Me.cmbAcuiferoRe.DisplayMember = "NomElem"
        Me.cmbAcuiferoRe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcuiferoRe.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAcuiferoRe, "cmbAcuiferoRe")
        Me.cmbAcuiferoRe.Name = "cmbAcuiferoRe"
        Me.cmbAcuiferoRe.ValueMember = "CodElemento"
        '
        'AcuRecargaBindingSource
        '
        Me.AcuRecargaBindingSource.AllowNew = False
        Me.AcuRecargaBindingSource.DataMember = "TAuxEscElem"
        Me.AcuRecargaBindingSource.DataSource = Me.AQTDataSet
        '
        'cmbAccionesRe
        '
        Me.cmbAccionesRe.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAccElemRecarga", True))
        Me.cmbAccionesRe.DataSource = Me.AccElemRecargaBindingSource
        Me.cmbAccionesRe.DisplayMember = "Nombre"
        Me.cmbAccionesRe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccionesRe.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAccionesRe, "cmbAccionesRe")
        Me.cmbAccionesRe.Name = "cmbAccionesRe"
        Me.cmbAccionesRe.ValueMember = "CodAcElem"
        '
        'AccElemRecargaBindingSource
        '
        Me.AccElemRecargaBindingSource.DataMember = "TAuxAccElem"
        Me.AccElemRecargaBindingSource.DataSource = Me.AQTDataSet
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtaGFM)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txtaGFM
        '
        Me.txtaGFM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGFM", True))
        resources.ApplyResources(Me.txtaGFM, "txtaGFM")
        Me.txtaGFM.Name = "txtaGFM"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dwDemandaTotal)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'dwDemandaTotal
        '
        Me.dwDemandaTotal.AllowUserToAddRows = False
        Me.dwDemandaTotal.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwDemandaTotal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dwDemandaTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwDemandaTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MinMes, Me.Minimo})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwDemandaTotal.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.dwDemandaTotal, "dwDemandaTotal")
        Me.dwDemandaTotal.Name = "dwDemandaTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwDemandaTotal.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dwDemandaTotal.RowHeadersVisible = False
        '
        'MinMes
        '
        Me.MinMes.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.MinMes, "MinMes")
        Me.MinMes.Name = "MinMes"
        Me.MinMes.ReadOnly = True
        Me.MinMes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Minimo
        '
        Me.Minimo.DataPropertyName = "Valor"
        resources.ApplyResources(Me.Minimo, "Minimo")
        Me.Minimo.Name = "Minimo"
        Me.Minimo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbSimRisk
        '
        Me.tbSimRisk.Controls.Add(Me.GroupBox8)
        Me.tbSimRisk.Controls.Add(Me.GroupBox7)
        Me.tbSimRisk.Controls.Add(Me.Label15)
        Me.tbSimRisk.Controls.Add(Me.txtRKCoefRestr)
        resources.ApplyResources(Me.tbSimRisk, "tbSimRisk")
        Me.tbSimRisk.Name = "tbSimRisk"
        Me.tbSimRisk.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.dwCalcProb)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'dwCalcProb
        '
        Me.dwCalcProb.AutoGenerateColumns = False
        Me.dwCalcProb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCalcProb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.colProbTipoDato, Me.colProbCodElemento, Me.colProbCodEscenario})
        Me.dwCalcProb.DataSource = Me.RKEstadisticasBindingSource
        resources.ApplyResources(Me.dwCalcProb, "dwCalcProb")
        Me.dwCalcProb.Name = "dwCalcProb"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'colProbTipoDato
        '
        Me.colProbTipoDato.DataPropertyName = "TipoDato"
        resources.ApplyResources(Me.colProbTipoDato, "colProbTipoDato")
        Me.colProbTipoDato.Name = "colProbTipoDato"
        '
        'colProbCodElemento
        '
        Me.colProbCodElemento.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.colProbCodElemento, "colProbCodElemento")
        Me.colProbCodElemento.Name = "colProbCodElemento"
        '
        'colProbCodEscenario
        '
        Me.colProbCodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.colProbCodEscenario, "colProbCodEscenario")
        Me.colProbCodEscenario.Name = "colProbCodEscenario"
        '
        'RKEstadisticasBindingSource
        '
        Me.RKEstadisticasBindingSource.DataMember = "RK_Estadisticas"
        Me.RKEstadisticasBindingSource.DataSource = Me.AQTDataSet
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.dwRiesgoDemanda)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'dwRiesgoDemanda
        '
        Me.dwRiesgoDemanda.AutoGenerateColumns = False
        Me.dwRiesgoDemanda.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwRiesgoDemanda.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ValorDataGridViewTextBoxColumn, Me.TipoDato, Me.CodElemento, Me.CodEscenario})
        Me.dwRiesgoDemanda.DataSource = Me.RKEstadisticasBindingSource
        resources.ApplyResources(Me.dwRiesgoDemanda, "dwRiesgoDemanda")
        Me.dwRiesgoDemanda.Name = "dwRiesgoDemanda"
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "Valor"
        resources.ApplyResources(Me.ValorDataGridViewTextBoxColumn, "ValorDataGridViewTextBoxColumn")
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        '
        'TipoDato
        '
        Me.TipoDato.DataPropertyName = "TipoDato"
        resources.ApplyResources(Me.TipoDato, "TipoDato")
        Me.TipoDato.Name = "TipoDato"
        '
        'CodElemento
        '
        Me.CodElemento.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.CodElemento, "CodElemento")
        Me.CodElemento.Name = "CodElemento"
        '
        'CodEscenario
        '
        Me.CodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenario, "CodEscenario")
        Me.CodEscenario.Name = "CodEscenario"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'txtRKCoefRestr
        '
        Me.txtRKCoefRestr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "RKCoefRestr", True))
        resources.ApplyResources(Me.txtRKCoefRestr, "txtRKCoefRestr")
        Me.txtRKCoefRestr.Name = "txtRKCoefRestr"
        '
        'tbOptiGes
        '
        Me.tbOptiGes.Controls.Add(Me.GroupBox14)
        Me.tbOptiGes.Controls.Add(Me.GroupBox17)
        Me.tbOptiGes.Controls.Add(Me.grpNiveles)
        Me.tbOptiGes.Controls.Add(Me.GroupBox10)
        Me.tbOptiGes.Controls.Add(Me.GroupBox12)
        Me.tbOptiGes.Controls.Add(Me.GroupBox13)
        Me.tbOptiGes.Controls.Add(Me.GroupBox15)
        Me.tbOptiGes.Controls.Add(Me.GroupBox16)
        resources.ApplyResources(Me.tbOptiGes, "tbOptiGes")
        Me.tbOptiGes.Name = "tbOptiGes"
        Me.tbOptiGes.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lblOptNivelDemandaBombeo)
        Me.GroupBox14.Controls.Add(Me.lblOptPrioridadBombeo)
        Me.GroupBox14.Controls.Add(Me.txtOptNivelDemandaBombeo)
        Me.GroupBox14.Controls.Add(Me.txtOptPrioridadBombeo)
        Me.GroupBox14.Controls.Add(Me.Label21)
        Me.GroupBox14.Controls.Add(Me.cmbParamControlOP)
        Me.GroupBox14.Controls.Add(Me.Label22)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.cmbAcuiferosBomOP)
        Me.GroupBox14.Controls.Add(Me.Label34)
        Me.GroupBox14.Controls.Add(Me.TextBox3)
        Me.GroupBox14.Controls.Add(Me.Label35)
        Me.GroupBox14.Controls.Add(Me.cmbAccionesBomOP)
        Me.GroupBox14.Controls.Add(Me.TextBox4)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'cmbParamControlOP
        '
        Me.cmbParamControlOP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pParContBombeo", True))
        Me.cmbParamControlOP.DataSource = Me.ParContBindingSource
        Me.cmbParamControlOP.DisplayMember = "Nombre"
        Me.cmbParamControlOP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParamControlOP.FormattingEnabled = True
        resources.ApplyResources(Me.cmbParamControlOP, "cmbParamControlOP")
        Me.cmbParamControlOP.Name = "cmbParamControlOP"
        Me.cmbParamControlOP.ValueMember = "CodParCont"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'cmbAcuiferosBomOP
        '
        Me.cmbAcuiferosBomOP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAcuBombeo", True))
        Me.cmbAcuiferosBomOP.DataSource = Me.AcuBombeoBindingSource
        Me.cmbAcuiferosBomOP.DisplayMember = "NomElem"
        Me.cmbAcuiferosBomOP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcuiferosBomOP.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAcuiferosBomOP, "cmbAcuiferosBomOP")
        Me.cmbAcuiferosBomOP.Name = "cmbAcuiferosBomOP"
        Me.cmbAcuiferosBomOP.ValueMember = "CodElemento"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "gtValUmbPC", True))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'cmbAccionesBomOP
        '
        Me.cmbAccionesBomOP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAccElemBombeo", True))
        Me.cmbAccionesBomOP.DataSource = Me.AccElemBombeoBindingSource
        Me.cmbAccionesBomOP.DisplayMember = "Nombre"
        Me.cmbAccionesBomOP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccionesBomOP.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAccionesBomOP, "cmbAccionesBomOP")
        Me.cmbAccionesBomOP.Name = "cmbAccionesBomOP"
        Me.cmbAccionesBomOP.ValueMember = "CodAcElem"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "gtQMaxBombeo", True))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label36)
        Me.GroupBox17.Controls.Add(Me.cmbAcuiferoReOP)
        Me.GroupBox17.Controls.Add(Me.cmbAccionesReOP)
        Me.GroupBox17.Controls.Add(Me.Label37)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'cmbAcuiferoReOP
        '
        Me.cmbAcuiferoReOP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAcuRecarga", True))
        Me.cmbAcuiferoReOP.DataSource = Me.AcuRecargaBindingSource
        Me.cmbAcuiferoReOP.DisplayMember = "NomElem"
        Me.cmbAcuiferoReOP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcuiferoReOP.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAcuiferoReOP, "cmbAcuiferoReOP")
        Me.cmbAcuiferoReOP.Name = "cmbAcuiferoReOP"
        Me.cmbAcuiferoReOP.ValueMember = "CodElemento"
        '
        'cmbAccionesReOP
        '
        Me.cmbAccionesReOP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DemandaConsBindingSource, "pAccElemRecarga", True))
        Me.cmbAccionesReOP.DataSource = Me.AccElemRecargaBindingSource
        Me.cmbAccionesReOP.DisplayMember = "Nombre"
        Me.cmbAccionesReOP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccionesReOP.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAccionesReOP, "cmbAccionesReOP")
        Me.cmbAccionesReOP.Name = "cmbAccionesReOP"
        Me.cmbAccionesReOP.ValueMember = "CodAcElem"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'grpNiveles
        '
        Me.grpNiveles.Controls.Add(Me.Label33)
        Me.grpNiveles.Controls.Add(Me.lblNivel4)
        Me.grpNiveles.Controls.Add(Me.Label30)
        Me.grpNiveles.Controls.Add(Me.Label24)
        Me.grpNiveles.Controls.Add(Me.Label23)
        Me.grpNiveles.Controls.Add(Me.lblNivel3)
        Me.grpNiveles.Controls.Add(Me.txtOP_N3)
        Me.grpNiveles.Controls.Add(Me.lblNivel2)
        Me.grpNiveles.Controls.Add(Me.txtOP_N2)
        Me.grpNiveles.Controls.Add(Me.Label20)
        Me.grpNiveles.Controls.Add(Me.txtOP_N1)
        resources.ApplyResources(Me.grpNiveles, "grpNiveles")
        Me.grpNiveles.Name = "grpNiveles"
        Me.grpNiveles.TabStop = False
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'lblNivel4
        '
        resources.ApplyResources(Me.lblNivel4, "lblNivel4")
        Me.lblNivel4.Name = "lblNivel4"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'lblNivel3
        '
        resources.ApplyResources(Me.lblNivel3, "lblNivel3")
        Me.lblNivel3.Name = "lblNivel3"
        '
        'txtOP_N3
        '
        Me.txtOP_N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "OP_N3", True))
        resources.ApplyResources(Me.txtOP_N3, "txtOP_N3")
        Me.txtOP_N3.Name = "txtOP_N3"
        '
        'lblNivel2
        '
        resources.ApplyResources(Me.lblNivel2, "lblNivel2")
        Me.lblNivel2.Name = "lblNivel2"
        '
        'txtOP_N2
        '
        Me.txtOP_N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "OP_N2", True))
        resources.ApplyResources(Me.txtOP_N2, "txtOP_N2")
        Me.txtOP_N2.Name = "txtOP_N2"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'txtOP_N1
        '
        Me.txtOP_N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "OP_N1", True))
        resources.ApplyResources(Me.txtOP_N1, "txtOP_N1")
        Me.txtOP_N1.Name = "txtOP_N1"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.TextBox1)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.TextBox2)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGCU10a", True))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGCUm", True))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.TextBox5)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.TextBox6)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.TextBox7)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGC10A", True))
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGC2A", True))
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGC1A", True))
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label28)
        Me.GroupBox13.Controls.Add(Me.TextBox8)
        Me.GroupBox13.Controls.Add(Me.Label29)
        Me.GroupBox13.Controls.Add(Me.TextBox9)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGFAFA", True))
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGFAFM", True))
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.TextBox10)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "aGFM", True))
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.dwOptDemandaTotal)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'dwOptDemandaTotal
        '
        Me.dwOptDemandaTotal.AllowUserToAddRows = False
        Me.dwOptDemandaTotal.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptDemandaTotal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dwOptDemandaTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptDemandaTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptDemandaTotal.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.dwOptDemandaTotal, "dwOptDemandaTotal")
        Me.dwOptDemandaTotal.Name = "dwOptDemandaTotal"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptDemandaTotal.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dwOptDemandaTotal.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtNombre
        '
        resources.ApplyResources(Me.txtNombre, "txtNombre")
        Me.txtNombre.Name = "txtNombre"
        '
        'RK_EstadisticasTableAdapter
        '
        Me.RK_EstadisticasTableAdapter.ClearBeforeFill = True
        '
        'lblOptNivelDemandaBombeo
        '
        resources.ApplyResources(Me.lblOptNivelDemandaBombeo, "lblOptNivelDemandaBombeo")
        Me.lblOptNivelDemandaBombeo.Name = "lblOptNivelDemandaBombeo"
        '
        'lblOptPrioridadBombeo
        '
        resources.ApplyResources(Me.lblOptPrioridadBombeo, "lblOptPrioridadBombeo")
        Me.lblOptPrioridadBombeo.Name = "lblOptPrioridadBombeo"
        '
        'txtOptNivelDemandaBombeo
        '
        Me.txtOptNivelDemandaBombeo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "OP_NivDemBom", True))
        resources.ApplyResources(Me.txtOptNivelDemandaBombeo, "txtOptNivelDemandaBombeo")
        Me.txtOptNivelDemandaBombeo.Name = "txtOptNivelDemandaBombeo"
        '
        'txtOptPrioridadBombeo
        '
        Me.txtOptPrioridadBombeo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DemandaConsBindingSource, "OP_NpriBom", True))
        resources.ApplyResources(Me.txtOptPrioridadBombeo, "txtOptPrioridadBombeo")
        Me.txtOptPrioridadBombeo.Name = "txtOptPrioridadBombeo"
        '
        'Demanda
        '
        Me.AcceptButton = Me.btnAceptar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Demanda"
        Me.ShowInTaskbar = False
        Me.TabControl1.ResumeLayout(False)
        Me.tbSimGes.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.DemandaConsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.ParContBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcuBombeoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccElemBombeoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.AcuRecargaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccElemRecargaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dwDemandaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSimRisk.ResumeLayout(False)
        Me.tbSimRisk.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.dwCalcProb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RKEstadisticasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.dwRiesgoDemanda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbOptiGes.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.grpNiveles.ResumeLayout(False)
        Me.grpNiveles.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.dwOptDemandaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbSimGes As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtgtQMaxBombeo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtgtValUmbPC As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dwDemandaTotal As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbAccionesBom As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbParamControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbAccionesRe As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbAcuiferoRe As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtaGFM As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtaGC2A As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtaGC1A As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtaGFAFA As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtaGFAFM As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtaGC10A As System.Windows.Forms.TextBox
    Friend WithEvents cmbAcuiferosBom As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents DemandaConsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcuRecargaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcuBombeoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccElemRecargaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccElemBombeoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParContBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbSimRisk As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtRKCoefRestr As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents dwRiesgoDemanda As System.Windows.Forms.DataGridView
    Friend WithEvents dwCalcProb As System.Windows.Forms.DataGridView
    Friend WithEvents RKEstadisticasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RK_EstadisticasTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.RK_EstadisticasTableAdapter
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtGCU10a As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtGCUm As System.Windows.Forms.TextBox
    Friend WithEvents tbOptiGes As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents dwOptDemandaTotal As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpNiveles As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtOP_N1 As System.Windows.Forms.TextBox
    Friend WithEvents lblNivel3 As System.Windows.Forms.Label
    Friend WithEvents txtOP_N3 As System.Windows.Forms.TextBox
    Friend WithEvents lblNivel2 As System.Windows.Forms.Label
    Friend WithEvents txtOP_N2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblNivel4 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents MinMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Minimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProbTipoDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProbCodElemento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProbCodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElemento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbIndicadores As System.Windows.Forms.ComboBox
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbParamControlOP As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cmbAcuiferosBomOP As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbAccionesBomOP As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmbAcuiferoReOP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAccionesReOP As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblOptNivelDemandaBombeo As System.Windows.Forms.Label
    Friend WithEvents lblOptPrioridadBombeo As System.Windows.Forms.Label
    Friend WithEvents txtOptNivelDemandaBombeo As System.Windows.Forms.TextBox
    Friend WithEvents txtOptPrioridadBombeo As System.Windows.Forms.TextBox
End Class
