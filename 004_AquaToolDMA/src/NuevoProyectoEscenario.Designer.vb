<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NuevoProyectoEscenario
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.rbProyecto = New System.Windows.Forms.RadioButton()
        Me.rbEscenario = New System.Windows.Forms.RadioButton()
        Me.cmbEscenario = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(226, 106)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(166, 29)
        Me.TableLayoutPanel1.TabIndex = 3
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
        'rbProyecto
        '
        Me.rbProyecto.AutoSize = True
        Me.rbProyecto.Checked = True
        Me.rbProyecto.Location = New System.Drawing.Point(15, 15)
        Me.rbProyecto.Name = "rbProyecto"
        Me.rbProyecto.Size = New System.Drawing.Size(97, 17)
        Me.rbProyecto.TabIndex = 0
        Me.rbProyecto.TabStop = True
        Me.rbProyecto.Text = "Nuevo proyecto"
        Me.rbProyecto.UseVisualStyleBackColor = True
        '
        'rbEscenario
        '
        Me.rbEscenario.AutoSize = True
        Me.rbEscenario.Location = New System.Drawing.Point(15, 42)
        Me.rbEscenario.Name = "rbEscenario"
        Me.rbEscenario.Size = New System.Drawing.Size(250, 17)
        Me.rbEscenario.TabIndex = 1
        Me.rbEscenario.Text = "Nuevo escenario, copia del escenario:"
        Me.rbEscenario.UseVisualStyleBackColor = True
        '
        'cmbEscenario
        '
        Me.cmbEscenario.DisplayMember = "NomEscenario"
        Me.cmbEscenario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEscenario.Enabled = False
        Me.cmbEscenario.FormattingEnabled = True
        Me.cmbEscenario.Location = New System.Drawing.Point(33, 66)
        Me.cmbEscenario.Name = "cmbEscenario"
        Me.cmbEscenario.Size = New System.Drawing.Size(359, 21)
        Me.cmbEscenario.TabIndex = 2
        Me.cmbEscenario.ValueMember = "CodEscenario"
        '
        'NuevoProyectoEscenario
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(404, 147)
        Me.Controls.Add(Me.cmbEscenario)
        Me.Controls.Add(Me.rbEscenario)
        Me.Controls.Add(Me.rbProyecto)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NuevoProyectoEscenario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nuevo"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents rbProyecto As System.Windows.Forms.RadioButton
    Friend WithEvents rbEscenario As System.Windows.Forms.RadioButton
    Friend WithEvents cmbEscenario As System.Windows.Forms.ComboBox

End Class
