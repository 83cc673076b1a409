<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpcionesProyecto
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbSimGes = New System.Windows.Forms.RadioButton()
        Me.rbOptiGes = New System.Windows.Forms.RadioButton()
        Me.chkGesCal = New System.Windows.Forms.CheckBox()
        Me.chkSimRisk = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbAportSimGes = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtArchAportSimGes = New System.Windows.Forms.TextBox()
        Me.btnExaminarSimGes = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbAportGesCal = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtArchAportGesCal = New System.Windows.Forms.TextBox()
        Me.btnExaminarGesCal = New System.Windows.Forms.Button()
        Me.dlgArchivo = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 75)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Modelos"
        Me.GroupBox1.Controls.Add(Me.rbSimGes)
        Me.GroupBox1.Controls.Add(Me.rbOptiGes)
        Me.GroupBox1.Controls.Add(Me.chkGesCal)
        Me.GroupBox1.Controls.Add(Me.chkSimRisk)
        '
        'rbSimGes
        '
        Me.rbSimGes.AutoSize = True
        Me.rbSimGes.Location = New System.Drawing.Point(15, 22)
        Me.rbSimGes.Name = "rbSimGes"
        Me.rbSimGes.Size = New System.Drawing.Size(134, 17)
        Me.rbSimGes.TabIndex = 0
        Me.rbSimGes.Text = "Simulación (SimGes)"
        Me.rbSimGes.UseVisualStyleBackColor = True
        Me.rbSimGes.Checked = True
        Me.rbSimGes.TabStop = True
        '
        'rbOptiGes
        '
        Me.rbOptiGes.AutoSize = True
        Me.rbOptiGes.Location = New System.Drawing.Point(15, 45)
        Me.rbOptiGes.Name = "rbOptiGes"
        Me.rbOptiGes.Size = New System.Drawing.Size(152, 17)
        Me.rbOptiGes.TabIndex = 1
        Me.rbOptiGes.Text = "Optimización (OptiGes)"
        Me.rbOptiGes.UseVisualStyleBackColor = True
        '
        'chkGesCal
        '
        Me.chkGesCal.AutoSize = True
        Me.chkGesCal.Location = New System.Drawing.Point(220, 22)
        Me.chkGesCal.Name = "chkGesCal"
        Me.chkGesCal.Size = New System.Drawing.Size(170, 17)
        Me.chkGesCal.TabIndex = 2
        Me.chkGesCal.Text = "Calidad del agua (GesCal)"
        Me.chkGesCal.UseVisualStyleBackColor = True
        '
        'chkSimRisk
        '
        Me.chkSimRisk.AutoSize = True
        Me.chkSimRisk.Location = New System.Drawing.Point(220, 45)
        Me.chkSimRisk.Name = "chkSimRisk"
        Me.chkSimRisk.Size = New System.Drawing.Size(116, 17)
        Me.chkSimRisk.TabIndex = 3
        Me.chkSimRisk.Text = "Riesgo (SimRisk)"
        Me.chkSimRisk.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(12, 95)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(395, 85)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Aportaciones de SimGes"
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cmbAportSimGes)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtArchAportSimGes)
        Me.GroupBox2.Controls.Add(Me.btnExaminarSimGes)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Datos:"
        '
        'cmbAportSimGes
        '
        Me.cmbAportSimGes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAportSimGes.FormattingEnabled = True
        Me.cmbAportSimGes.Items.AddRange(New Object() {"Año medio", "Serie histórica", "Archivo de aportaciones"})
        Me.cmbAportSimGes.Location = New System.Drawing.Point(80, 22)
        Me.cmbAportSimGes.Name = "cmbAportSimGes"
        Me.cmbAportSimGes.Size = New System.Drawing.Size(200, 21)
        Me.cmbAportSimGes.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Archivo:"
        '
        'txtArchAportSimGes
        '
        Me.txtArchAportSimGes.Location = New System.Drawing.Point(80, 51)
        Me.txtArchAportSimGes.Name = "txtArchAportSimGes"
        Me.txtArchAportSimGes.Size = New System.Drawing.Size(215, 20)
        Me.txtArchAportSimGes.TabIndex = 3
        '
        'btnExaminarSimGes
        '
        Me.btnExaminarSimGes.Location = New System.Drawing.Point(301, 49)
        Me.btnExaminarSimGes.Name = "btnExaminarSimGes"
        Me.btnExaminarSimGes.Size = New System.Drawing.Size(80, 23)
        Me.btnExaminarSimGes.TabIndex = 4
        Me.btnExaminarSimGes.Text = "Examinar..."
        Me.btnExaminarSimGes.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(12, 188)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(395, 85)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Aportaciones de GesCal"
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.cmbAportGesCal)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtArchAportGesCal)
        Me.GroupBox3.Controls.Add(Me.btnExaminarGesCal)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Datos:"
        '
        'cmbAportGesCal
        '
        Me.cmbAportGesCal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAportGesCal.FormattingEnabled = True
        Me.cmbAportGesCal.Items.AddRange(New Object() {"Año medio", "Serie histórica", "Archivo de aportaciones"})
        Me.cmbAportGesCal.Location = New System.Drawing.Point(80, 22)
        Me.cmbAportGesCal.Name = "cmbAportGesCal"
        Me.cmbAportGesCal.Size = New System.Drawing.Size(200, 21)
        Me.cmbAportGesCal.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Archivo:"
        '
        'txtArchAportGesCal
        '
        Me.txtArchAportGesCal.Location = New System.Drawing.Point(80, 51)
        Me.txtArchAportGesCal.Name = "txtArchAportGesCal"
        Me.txtArchAportGesCal.Size = New System.Drawing.Size(215, 20)
        Me.txtArchAportGesCal.TabIndex = 3
        '
        'btnExaminarGesCal
        '
        Me.btnExaminarGesCal.Location = New System.Drawing.Point(301, 49)
        Me.btnExaminarGesCal.Name = "btnExaminarGesCal"
        Me.btnExaminarGesCal.Size = New System.Drawing.Size(80, 23)
        Me.btnExaminarGesCal.TabIndex = 4
        Me.btnExaminarGesCal.Text = "Examinar..."
        Me.btnExaminarGesCal.UseVisualStyleBackColor = True
        '
        'dlgArchivo
        '
        Me.dlgArchivo.Filter = "Archivos de aportaciones (*.apo)|*.apo|Todos los archivos (*.*)|*.*"
        Me.dlgArchivo.RestoreDirectory = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(241, 285)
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
        'OpcionesProyecto
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(419, 326)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "OpcionesProyecto"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opciones del proyecto"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSimGes As System.Windows.Forms.RadioButton
    Friend WithEvents rbOptiGes As System.Windows.Forms.RadioButton
    Friend WithEvents chkGesCal As System.Windows.Forms.CheckBox
    Friend WithEvents chkSimRisk As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbAportSimGes As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtArchAportSimGes As System.Windows.Forms.TextBox
    Friend WithEvents btnExaminarSimGes As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAportGesCal As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtArchAportGesCal As System.Windows.Forms.TextBox
    Friend WithEvents btnExaminarGesCal As System.Windows.Forms.Button
    Friend WithEvents dlgArchivo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
