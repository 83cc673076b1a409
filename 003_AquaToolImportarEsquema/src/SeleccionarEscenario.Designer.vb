<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeleccionarEscenario
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgEscenario = New System.Windows.Forms.DataGridView
        Me.colCodEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colNomEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPathEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        CType(Me.dgEscenario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgEscenario
        '
        Me.dgEscenario.AllowUserToAddRows = False
        Me.dgEscenario.AllowUserToDeleteRows = False
        Me.dgEscenario.AutoGenerateColumns = False
        Me.dgEscenario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCodEscenario, Me.colNomEscenario, Me.colPathEscenario})
        Me.dgEscenario.Location = New System.Drawing.Point(12, 12)
        Me.dgEscenario.MultiSelect = False
        Me.dgEscenario.Name = "dgEscenario"
        Me.dgEscenario.ReadOnly = True
        Me.dgEscenario.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgEscenario.Size = New System.Drawing.Size(460, 200)
        Me.dgEscenario.TabIndex = 0
        '
        'colCodEscenario
        '
        Me.colCodEscenario.DataPropertyName = "CodEscenario"
        Me.colCodEscenario.HeaderText = "Código"
        Me.colCodEscenario.Name = "colCodEscenario"
        Me.colCodEscenario.ReadOnly = True
        Me.colCodEscenario.Width = 60
        '
        'colNomEscenario
        '
        Me.colNomEscenario.DataPropertyName = "NomEscenario"
        Me.colNomEscenario.HeaderText = "Escenario"
        Me.colNomEscenario.Name = "colNomEscenario"
        Me.colNomEscenario.ReadOnly = True
        Me.colNomEscenario.Width = 200
        '
        'colPathEscenario
        '
        Me.colPathEscenario.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colPathEscenario.DataPropertyName = "PathEscenario"
        Me.colPathEscenario.HeaderText = "Directorio"
        Me.colPathEscenario.Name = "colPathEscenario"
        Me.colPathEscenario.ReadOnly = True
        '
        'btnAceptar
        '
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAceptar.Location = New System.Drawing.Point(316, 222)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.Text = "&Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(397, 222)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "&Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'SeleccionarEscenario
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(484, 257)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgEscenario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SeleccionarEscenario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Escenario a importar"
        CType(Me.dgEscenario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgEscenario As System.Windows.Forms.DataGridView
    Friend WithEvents colCodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNomEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPathEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
