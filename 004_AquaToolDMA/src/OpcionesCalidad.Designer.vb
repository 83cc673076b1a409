<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpcionesCalidad
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tbGenerales = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTitulo1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTitulo2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkModTemper = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbMetodoTemp = New System.Windows.Forms.ComboBox()
        Me.chkModOD = New System.Windows.Forms.CheckBox()
        Me.chkModNitrogeno = New System.Windows.Forms.CheckBox()
        Me.chkModFito = New System.Windows.Forms.CheckBox()
        Me.chkToxicos = New System.Windows.Forms.CheckBox()
        Me.tbContaminantes = New System.Windows.Forms.TabPage()
        Me.dgContaminantes = New System.Windows.Forms.DataGridView()
        Me.colNombreContaminante = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colValorTecta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbToxicos = New System.Windows.Forms.TabPage()
        Me.dgToxicos = New System.Windows.Forms.DataGridView()
        Me.colNombreToxico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colValorToxico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbArchivos = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtArchFCal = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtArchCoef = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtArchResul = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtArchResultCsv = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtArchCondParc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtArchEmbParc = New System.Windows.Forms.TextBox()
        Me.chkIndCondCalibr = New System.Windows.Forms.CheckBox()
        Me.txtArchCondCalibr = New System.Windows.Forms.TextBox()
        Me.chkIndEmbCalibr = New System.Windows.Forms.CheckBox()
        Me.txtArchEmbCalibr = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtArchErr = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.tbGenerales.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbContaminantes.SuspendLayout()
        Me.tbToxicos.SuspendLayout()
        Me.tbArchivos.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgContaminantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(518, 330)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Controls.Add(Me.tbGenerales)
        Me.TabControl1.Controls.Add(Me.tbContaminantes)
        Me.TabControl1.Controls.Add(Me.tbToxicos)
        Me.TabControl1.Controls.Add(Me.tbArchivos)
        '
        'tbGenerales
        '
        Me.tbGenerales.Location = New System.Drawing.Point(4, 22)
        Me.tbGenerales.Name = "tbGenerales"
        Me.tbGenerales.Padding = New System.Windows.Forms.Padding(3)
        Me.tbGenerales.Size = New System.Drawing.Size(510, 304)
        Me.tbGenerales.TabIndex = 0
        Me.tbGenerales.Text = "Datos generales"
        Me.tbGenerales.UseVisualStyleBackColor = True
        Me.tbGenerales.Controls.Add(Me.Label1)
        Me.tbGenerales.Controls.Add(Me.txtTitulo1)
        Me.tbGenerales.Controls.Add(Me.Label2)
        Me.tbGenerales.Controls.Add(Me.txtTitulo2)
        Me.tbGenerales.Controls.Add(Me.GroupBox1)
        Me.tbGenerales.Controls.Add(Me.chkToxicos)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Título 1:"
        '
        'txtTitulo1
        '
        Me.txtTitulo1.Location = New System.Drawing.Point(80, 10)
        Me.txtTitulo1.Name = "txtTitulo1"
        Me.txtTitulo1.Size = New System.Drawing.Size(415, 20)
        Me.txtTitulo1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Título 2:"
        '
        'txtTitulo2
        '
        Me.txtTitulo2.Location = New System.Drawing.Point(80, 36)
        Me.txtTitulo2.Name = "txtTitulo2"
        Me.txtTitulo2.Size = New System.Drawing.Size(415, 20)
        Me.txtTitulo2.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(485, 150)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Procesos simulados"
        Me.GroupBox1.Controls.Add(Me.chkModTemper)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbMetodoTemp)
        Me.GroupBox1.Controls.Add(Me.chkModOD)
        Me.GroupBox1.Controls.Add(Me.chkModNitrogeno)
        Me.GroupBox1.Controls.Add(Me.chkModFito)
        '
        'chkModTemper
        '
        Me.chkModTemper.AutoSize = True
        Me.chkModTemper.Location = New System.Drawing.Point(15, 22)
        Me.chkModTemper.Name = "chkModTemper"
        Me.chkModTemper.Size = New System.Drawing.Size(86, 17)
        Me.chkModTemper.TabIndex = 0
        Me.chkModTemper.Text = "Temperatura"
        Me.chkModTemper.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Método de cálculo:"
        '
        'cmbMetodoTemp
        '
        Me.cmbMetodoTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMetodoTemp.FormattingEnabled = True
        Me.cmbMetodoTemp.Items.AddRange(New Object() {"Temperatura base y coeficiente de intercambio de calor", "Series meteorológicas de cada elemento"})
        Me.cmbMetodoTemp.Location = New System.Drawing.Point(145, 44)
        Me.cmbMetodoTemp.Name = "cmbMetodoTemp"
        Me.cmbMetodoTemp.Size = New System.Drawing.Size(315, 21)
        Me.cmbMetodoTemp.TabIndex = 2
        Me.cmbMetodoTemp.Enabled = False
        '
        'chkModOD
        '
        Me.chkModOD.AutoSize = True
        Me.chkModOD.Location = New System.Drawing.Point(15, 74)
        Me.chkModOD.Name = "chkModOD"
        Me.chkModOD.Size = New System.Drawing.Size(266, 17)
        Me.chkModOD.TabIndex = 3
        Me.chkModOD.Text = "Oxígeno disuelto y materia orgánica (DBO)"
        Me.chkModOD.UseVisualStyleBackColor = True
        '
        'chkModNitrogeno
        '
        Me.chkModNitrogeno.AutoSize = True
        Me.chkModNitrogeno.Location = New System.Drawing.Point(15, 97)
        Me.chkModNitrogeno.Name = "chkModNitrogeno"
        Me.chkModNitrogeno.Size = New System.Drawing.Size(134, 17)
        Me.chkModNitrogeno.TabIndex = 4
        Me.chkModNitrogeno.Text = "Ciclo del nitrógeno"
        Me.chkModNitrogeno.UseVisualStyleBackColor = True
        '
        'chkModFito
        '
        Me.chkModFito.AutoSize = True
        Me.chkModFito.Location = New System.Drawing.Point(15, 120)
        Me.chkModFito.Name = "chkModFito"
        Me.chkModFito.Size = New System.Drawing.Size(188, 17)
        Me.chkModFito.TabIndex = 5
        Me.chkModFito.Text = "Fitoplancton y eutrofización"
        Me.chkModFito.UseVisualStyleBackColor = True
        '
        'chkToxicos
        '
        Me.chkToxicos.AutoSize = True
        Me.chkToxicos.Location = New System.Drawing.Point(10, 228)
        Me.chkToxicos.Name = "chkToxicos"
        Me.chkToxicos.Size = New System.Drawing.Size(194, 17)
        Me.chkToxicos.TabIndex = 5
        Me.chkToxicos.Text = "Simular contaminantes tóxicos"
        Me.chkToxicos.UseVisualStyleBackColor = True
        '
        'tbContaminantes
        '
        Me.tbContaminantes.Location = New System.Drawing.Point(4, 22)
        Me.tbContaminantes.Name = "tbContaminantes"
        Me.tbContaminantes.Padding = New System.Windows.Forms.Padding(3)
        Me.tbContaminantes.Size = New System.Drawing.Size(510, 304)
        Me.tbContaminantes.TabIndex = 1
        Me.tbContaminantes.Text = "Contaminantes"
        Me.tbContaminantes.UseVisualStyleBackColor = True
        Me.tbContaminantes.Controls.Add(Me.dgContaminantes)
        '
        'dgContaminantes
        '
        Me.dgContaminantes.AllowUserToResizeRows = False
        Me.dgContaminantes.AutoGenerateColumns = False
        Me.dgContaminantes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgContaminantes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNombreContaminante, Me.colValorTecta})
        Me.dgContaminantes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgContaminantes.Location = New System.Drawing.Point(3, 3)
        Me.dgContaminantes.Name = "dgContaminantes"
        Me.dgContaminantes.Size = New System.Drawing.Size(504, 298)
        Me.dgContaminantes.TabIndex = 0
        '
        'colNombreContaminante
        '
        Me.colNombreContaminante.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colNombreContaminante.DataPropertyName = "NombreContaminante"
        Me.colNombreContaminante.HeaderText = "Contaminante"
        Me.colNombreContaminante.Name = "colNombreContaminante"
        '
        'colValorTecta
        '
        Me.colValorTecta.Width = 170
        Me.colValorTecta.DataPropertyName = "ValorTectaContaminante"
        Me.colValorTecta.HeaderText = "Constante de degradación"
        Me.colValorTecta.Name = "colValorTecta"
        '
        'tbToxicos
        '
        Me.tbToxicos.Location = New System.Drawing.Point(4, 22)
        Me.tbToxicos.Name = "tbToxicos"
        Me.tbToxicos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbToxicos.Size = New System.Drawing.Size(510, 304)
        Me.tbToxicos.TabIndex = 2
        Me.tbToxicos.Text = "Tóxicos"
        Me.tbToxicos.UseVisualStyleBackColor = True
        Me.tbToxicos.Controls.Add(Me.dgToxicos)
        '
        'dgToxicos
        '
        Me.dgToxicos.AllowUserToResizeRows = False
        Me.dgToxicos.AutoGenerateColumns = False
        Me.dgToxicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgToxicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNombreToxico, Me.colValorToxico})
        Me.dgToxicos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgToxicos.Location = New System.Drawing.Point(3, 3)
        Me.dgToxicos.Name = "dgToxicos"
        Me.dgToxicos.Size = New System.Drawing.Size(504, 298)
        Me.dgToxicos.TabIndex = 0
        '
        'colNombreToxico
        '
        Me.colNombreToxico.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colNombreToxico.DataPropertyName = "NombreContaminante"
        Me.colNombreToxico.HeaderText = "Tóxico"
        Me.colNombreToxico.Name = "colNombreToxico"
        '
        'colValorToxico
        '
        Me.colValorToxico.Width = 170
        Me.colValorToxico.DataPropertyName = "Valor"
        Me.colValorToxico.HeaderText = "Valor"
        Me.colValorToxico.Name = "colValorToxico"
        '
        'tbArchivos
        '
        Me.tbArchivos.Location = New System.Drawing.Point(4, 22)
        Me.tbArchivos.Name = "tbArchivos"
        Me.tbArchivos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbArchivos.Size = New System.Drawing.Size(510, 304)
        Me.tbArchivos.TabIndex = 3
        Me.tbArchivos.Text = "Archivos"
        Me.tbArchivos.UseVisualStyleBackColor = True
        Me.tbArchivos.Controls.Add(Me.Label4)
        Me.tbArchivos.Controls.Add(Me.txtArchFCal)
        Me.tbArchivos.Controls.Add(Me.Label5)
        Me.tbArchivos.Controls.Add(Me.txtArchCoef)
        Me.tbArchivos.Controls.Add(Me.Label6)
        Me.tbArchivos.Controls.Add(Me.txtArchResul)
        Me.tbArchivos.Controls.Add(Me.Label7)
        Me.tbArchivos.Controls.Add(Me.txtArchResultCsv)
        Me.tbArchivos.Controls.Add(Me.Label8)
        Me.tbArchivos.Controls.Add(Me.txtArchCondParc)
        Me.tbArchivos.Controls.Add(Me.Label9)
        Me.tbArchivos.Controls.Add(Me.txtArchEmbParc)
        Me.tbArchivos.Controls.Add(Me.chkIndCondCalibr)
        Me.tbArchivos.Controls.Add(Me.txtArchCondCalibr)
        Me.tbArchivos.Controls.Add(Me.chkIndEmbCalibr)
        Me.tbArchivos.Controls.Add(Me.txtArchEmbCalibr)
        Me.tbArchivos.Controls.Add(Me.Label10)
        Me.tbArchivos.Controls.Add(Me.txtArchErr)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Datos de calidad:"
        '
        'txtArchFCal
        '
        Me.txtArchFCal.Location = New System.Drawing.Point(230, 10)
        Me.txtArchFCal.Name = "txtArchFCal"
        Me.txtArchFCal.Size = New System.Drawing.Size(265, 20)
        Me.txtArchFCal.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Coeficientes:"
        '
        'txtArchCoef
        '
        Me.txtArchCoef.Location = New System.Drawing.Point(230, 38)
        Me.txtArchCoef.Name = "txtArchCoef"
        Me.txtArchCoef.Size = New System.Drawing.Size(265, 20)
        Me.txtArchCoef.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Resultados:"
        '
        'txtArchResul
        '
        Me.txtArchResul.Location = New System.Drawing.Point(230, 66)
        Me.txtArchResul.Name = "txtArchResul"
        Me.txtArchResul.Size = New System.Drawing.Size(265, 20)
        Me.txtArchResul.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Resultados (CSV):"
        '
        'txtArchResultCsv
        '
        Me.txtArchResultCsv.Location = New System.Drawing.Point(230, 94)
        Me.txtArchResultCsv.Name = "txtArchResultCsv"
        Me.txtArchResultCsv.Size = New System.Drawing.Size(265, 20)
        Me.txtArchResultCsv.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(222, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Resultados parciales de conducciones:"
        '
        'txtArchCondParc
        '
        Me.txtArchCondParc.Location = New System.Drawing.Point(230, 122)
        Me.txtArchCondParc.Name = "txtArchCondParc"
        Me.txtArchCondParc.Size = New System.Drawing.Size(265, 20)
        Me.txtArchCondParc.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(198, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Resultados parciales de embalses:"
        '
        'txtArchEmbParc
        '
        Me.txtArchEmbParc.Location = New System.Drawing.Point(230, 150)
        Me.txtArchEmbParc.Name = "txtArchEmbParc"
        Me.txtArchEmbParc.Size = New System.Drawing.Size(265, 20)
        Me.txtArchEmbParc.TabIndex = 11
        '
        'chkIndCondCalibr
        '
        Me.chkIndCondCalibr.AutoSize = True
        Me.chkIndCondCalibr.Location = New System.Drawing.Point(10, 180)
        Me.chkIndCondCalibr.Name = "chkIndCondCalibr"
        Me.chkIndCondCalibr.Size = New System.Drawing.Size(188, 17)
        Me.chkIndCondCalibr.TabIndex = 12
        Me.chkIndCondCalibr.Text = "Calibración de conducciones:"
        Me.chkIndCondCalibr.UseVisualStyleBackColor = True
        '
        'txtArchCondCalibr
        '
        Me.txtArchCondCalibr.Location = New System.Drawing.Point(230, 178)
        Me.txtArchCondCalibr.Name = "txtArchCondCalibr"
        Me.txtArchCondCalibr.Size = New System.Drawing.Size(265, 20)
        Me.txtArchCondCalibr.TabIndex = 13
        '
        'chkIndEmbCalibr
        '
        Me.chkIndEmbCalibr.AutoSize = True
        Me.chkIndEmbCalibr.Location = New System.Drawing.Point(10, 208)
        Me.chkIndEmbCalibr.Name = "chkIndEmbCalibr"
        Me.chkIndEmbCalibr.Size = New System.Drawing.Size(164, 17)
        Me.chkIndEmbCalibr.TabIndex = 14
        Me.chkIndEmbCalibr.Text = "Calibración de embalses:"
        Me.chkIndEmbCalibr.UseVisualStyleBackColor = True
        '
        'txtArchEmbCalibr
        '
        Me.txtArchEmbCalibr.Location = New System.Drawing.Point(230, 206)
        Me.txtArchEmbCalibr.Name = "txtArchEmbCalibr"
        Me.txtArchEmbCalibr.Size = New System.Drawing.Size(265, 20)
        Me.txtArchEmbCalibr.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Errores:"
        '
        'txtArchErr
        '
        Me.txtArchErr.Location = New System.Drawing.Point(230, 234)
        Me.txtArchErr.Name = "txtArchErr"
        Me.txtArchErr.Size = New System.Drawing.Size(265, 20)
        Me.txtArchErr.TabIndex = 17
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(364, 351)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(166, 29)
        Me.TableLayoutPanel1.TabIndex = 90
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(77, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Aceptar"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(86, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(77, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancelar"
        '
        'OpcionesCalidad
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(542, 392)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "OpcionesCalidad"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opciones de calidad (GesCal)"
        CType(Me.dgContaminantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgToxicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbGenerales.ResumeLayout(False)
        Me.tbGenerales.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbContaminantes.ResumeLayout(False)
        Me.tbContaminantes.PerformLayout()
        Me.tbToxicos.ResumeLayout(False)
        Me.tbToxicos.PerformLayout()
        Me.tbArchivos.ResumeLayout(False)
        Me.tbArchivos.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbGenerales As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTitulo1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTitulo2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkModTemper As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbMetodoTemp As System.Windows.Forms.ComboBox
    Friend WithEvents chkModOD As System.Windows.Forms.CheckBox
    Friend WithEvents chkModNitrogeno As System.Windows.Forms.CheckBox
    Friend WithEvents chkModFito As System.Windows.Forms.CheckBox
    Friend WithEvents chkToxicos As System.Windows.Forms.CheckBox
    Friend WithEvents tbContaminantes As System.Windows.Forms.TabPage
    Friend WithEvents dgContaminantes As System.Windows.Forms.DataGridView
    Friend WithEvents colNombreContaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValorTecta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbToxicos As System.Windows.Forms.TabPage
    Friend WithEvents dgToxicos As System.Windows.Forms.DataGridView
    Friend WithEvents colNombreToxico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValorToxico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbArchivos As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtArchFCal As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtArchCoef As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtArchResul As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtArchResultCsv As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtArchCondParc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtArchEmbParc As System.Windows.Forms.TextBox
    Friend WithEvents chkIndCondCalibr As System.Windows.Forms.CheckBox
    Friend WithEvents txtArchCondCalibr As System.Windows.Forms.TextBox
    Friend WithEvents chkIndEmbCalibr As System.Windows.Forms.CheckBox
    Friend WithEvents txtArchEmbCalibr As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtArchErr As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
