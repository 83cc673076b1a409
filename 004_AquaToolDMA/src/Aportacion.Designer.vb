<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aportacion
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
        Me.components = New System.ComponentModel.Container
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbFuente = New System.Windows.Forms.ComboBox
        Me.lblColumna = New System.Windows.Forms.Label
        Me.cmbColumna = New System.Windows.Forms.ComboBox
        Me.dwSerie = New System.Windows.Forms.DataGridView
        Me.colAnnio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbCalidad = New System.Windows.Forms.TabPage
        Me.tbContaminantes = New System.Windows.Forms.TabControl
        Me.tbContArbitrarios = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbContaminantes = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbFuenteCalidad = New System.Windows.Forms.ComboBox
        Me.dwCalidad = New System.Windows.Forms.DataGridView
        Me.colCalAnnio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colCalMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colCalValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CalidadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbContToxicos = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbContaminantesToxicos = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbFuenteToxicos = New System.Windows.Forms.ComboBox
        Me.dwToxicos = New System.Windows.Forms.DataGridView
        Me.colToxAnnio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colToxMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colToxValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToxicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dwSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCalidad.SuspendLayout()
        Me.tbContaminantes.SuspendLayout()
        Me.tbContArbitrarios.SuspendLayout()
        CType(Me.dwCalidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalidadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbContToxicos.SuspendLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToxicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(473, 403)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 25)
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(392, 403)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 25)
        Me.btnAceptar.TabIndex = 3
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(80, 12)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(350, 20)
        Me.txtNombre.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        Me.TabControl1.Location = New System.Drawing.Point(12, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 350)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cmbFuente)
        Me.TabPage1.Controls.Add(Me.lblColumna)
        Me.TabPage1.Controls.Add(Me.cmbColumna)
        Me.TabPage1.Controls.Add(Me.dwSerie)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(528, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Aportaciones"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Fuente de datos:"
        '
        'cmbFuente
        '
        Me.cmbFuente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuente.FormattingEnabled = True
        Me.cmbFuente.Items.AddRange(New Object() {"Año medio", "Serie histórica", "Columna del archivo de aportaciones"})
        Me.cmbFuente.Location = New System.Drawing.Point(130, 9)
        Me.cmbFuente.Name = "cmbFuente"
        Me.cmbFuente.Size = New System.Drawing.Size(250, 21)
        Me.cmbFuente.TabIndex = 1
        '
        'lblColumna
        '
        Me.lblColumna.AutoSize = True
        Me.lblColumna.Location = New System.Drawing.Point(6, 43)
        Me.lblColumna.Name = "lblColumna"
        Me.lblColumna.TabIndex = 2
        Me.lblColumna.Text = "Columna del archivo:"
        '
        'cmbColumna
        '
        Me.cmbColumna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColumna.FormattingEnabled = True
        Me.cmbColumna.Location = New System.Drawing.Point(130, 40)
        Me.cmbColumna.Name = "cmbColumna"
        Me.cmbColumna.Size = New System.Drawing.Size(250, 21)
        Me.cmbColumna.TabIndex = 3
        '
        'dwSerie
        '
        Me.dwSerie.AllowUserToAddRows = False
        Me.dwSerie.AllowUserToDeleteRows = False
        Me.dwSerie.AutoGenerateColumns = False
        Me.dwSerie.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwSerie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwSerie.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colAnnio, Me.colMes, Me.colValor})
        Me.dwSerie.DataSource = Me.SerieBindingSource
        Me.dwSerie.Location = New System.Drawing.Point(6, 40)
        Me.dwSerie.Name = "dwSerie"
        Me.dwSerie.Size = New System.Drawing.Size(516, 278)
        Me.dwSerie.TabIndex = 4
        '
        'colAnnio
        '
        Me.colAnnio.DataPropertyName = "Annio"
        Me.colAnnio.HeaderText = "Año"
        Me.colAnnio.Name = "colAnnio"
        Me.colAnnio.ReadOnly = True
        '
        'colMes
        '
        Me.colMes.DataPropertyName = "NombreMes"
        Me.colMes.HeaderText = "Mes"
        Me.colMes.Name = "colMes"
        Me.colMes.ReadOnly = True
        '
        'colValor
        '
        Me.colValor.DataPropertyName = "Valor"
        Me.colValor.HeaderText = "Aportación (hm³)"
        Me.colValor.Name = "colValor"
        '
        'tbCalidad
        '
        Me.tbCalidad.Controls.Add(Me.tbContaminantes)
        Me.tbCalidad.Location = New System.Drawing.Point(4, 22)
        Me.tbCalidad.Name = "tbCalidad"
        Me.tbCalidad.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCalidad.Size = New System.Drawing.Size(528, 324)
        Me.tbCalidad.TabIndex = 1
        Me.tbCalidad.Text = "Calidad"
        Me.tbCalidad.UseVisualStyleBackColor = True
        '
        'tbContaminantes
        '
        Me.tbContaminantes.Controls.Add(Me.tbContArbitrarios)
        Me.tbContaminantes.Controls.Add(Me.tbContToxicos)
        Me.tbContaminantes.Location = New System.Drawing.Point(6, 6)
        Me.tbContaminantes.Name = "tbContaminantes"
        Me.tbContaminantes.SelectedIndex = 0
        Me.tbContaminantes.Size = New System.Drawing.Size(516, 312)
        Me.tbContaminantes.TabIndex = 0
        '
        'tbContArbitrarios
        '
        Me.tbContArbitrarios.Controls.Add(Me.Label3)
        Me.tbContArbitrarios.Controls.Add(Me.cmbContaminantes)
        Me.tbContArbitrarios.Controls.Add(Me.Label4)
        Me.tbContArbitrarios.Controls.Add(Me.cmbFuenteCalidad)
        Me.tbContArbitrarios.Controls.Add(Me.dwCalidad)
        Me.tbContArbitrarios.Location = New System.Drawing.Point(4, 22)
        Me.tbContArbitrarios.Name = "tbContArbitrarios"
        Me.tbContArbitrarios.Padding = New System.Windows.Forms.Padding(3)
        Me.tbContArbitrarios.Size = New System.Drawing.Size(508, 286)
        Me.tbContArbitrarios.TabIndex = 0
        Me.tbContArbitrarios.Text = "Contaminantes"
        Me.tbContArbitrarios.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Contaminante:"
        '
        'cmbContaminantes
        '
        Me.cmbContaminantes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContaminantes.FormattingEnabled = True
        Me.cmbContaminantes.Location = New System.Drawing.Point(110, 9)
        Me.cmbContaminantes.Name = "cmbContaminantes"
        Me.cmbContaminantes.Size = New System.Drawing.Size(250, 21)
        Me.cmbContaminantes.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Fuente de datos:"
        '
        'cmbFuenteCalidad
        '
        Me.cmbFuenteCalidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuenteCalidad.FormattingEnabled = True
        Me.cmbFuenteCalidad.Items.AddRange(New Object() {"Año medio", "Serie histórica", "Archivo de aportaciones"})
        Me.cmbFuenteCalidad.Location = New System.Drawing.Point(110, 36)
        Me.cmbFuenteCalidad.Name = "cmbFuenteCalidad"
        Me.cmbFuenteCalidad.Size = New System.Drawing.Size(250, 21)
        Me.cmbFuenteCalidad.TabIndex = 3
        '
        'dwCalidad
        '
        Me.dwCalidad.AllowUserToAddRows = False
        Me.dwCalidad.AllowUserToDeleteRows = False
        Me.dwCalidad.AutoGenerateColumns = False
        Me.dwCalidad.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwCalidad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCalidad.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCalAnnio, Me.colCalMes, Me.colCalValor})
        Me.dwCalidad.DataSource = Me.CalidadBindingSource
        Me.dwCalidad.Location = New System.Drawing.Point(6, 63)
        Me.dwCalidad.Name = "dwCalidad"
        Me.dwCalidad.Size = New System.Drawing.Size(496, 217)
        Me.dwCalidad.TabIndex = 4
        '
        'colCalAnnio
        '
        Me.colCalAnnio.DataPropertyName = "Annio"
        Me.colCalAnnio.HeaderText = "Año"
        Me.colCalAnnio.Name = "colCalAnnio"
        Me.colCalAnnio.ReadOnly = True
        '
        'colCalMes
        '
        Me.colCalMes.DataPropertyName = "NombreMes"
        Me.colCalMes.HeaderText = "Mes"
        Me.colCalMes.Name = "colCalMes"
        Me.colCalMes.ReadOnly = True
        '
        'colCalValor
        '
        Me.colCalValor.DataPropertyName = "Valor"
        Me.colCalValor.HeaderText = "Valor"
        Me.colCalValor.Name = "colCalValor"
        '
        'tbContToxicos
        '
        Me.tbContToxicos.Controls.Add(Me.Label5)
        Me.tbContToxicos.Controls.Add(Me.cmbContaminantesToxicos)
        Me.tbContToxicos.Controls.Add(Me.Label6)
        Me.tbContToxicos.Controls.Add(Me.cmbFuenteToxicos)
        Me.tbContToxicos.Controls.Add(Me.dwToxicos)
        Me.tbContToxicos.Location = New System.Drawing.Point(4, 22)
        Me.tbContToxicos.Name = "tbContToxicos"
        Me.tbContToxicos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbContToxicos.Size = New System.Drawing.Size(508, 286)
        Me.tbContToxicos.TabIndex = 1
        Me.tbContToxicos.Text = "Tóxicos"
        Me.tbContToxicos.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Contaminante:"
        '
        'cmbContaminantesToxicos
        '
        Me.cmbContaminantesToxicos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContaminantesToxicos.FormattingEnabled = True
        Me.cmbContaminantesToxicos.Location = New System.Drawing.Point(110, 9)
        Me.cmbContaminantesToxicos.Name = "cmbContaminantesToxicos"
        Me.cmbContaminantesToxicos.Size = New System.Drawing.Size(250, 21)
        Me.cmbContaminantesToxicos.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Fuente de datos:"
        '
        'cmbFuenteToxicos
        '
        Me.cmbFuenteToxicos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFuenteToxicos.FormattingEnabled = True
        Me.cmbFuenteToxicos.Items.AddRange(New Object() {"Año medio", "Serie histórica", "Archivo de aportaciones"})
        Me.cmbFuenteToxicos.Location = New System.Drawing.Point(110, 36)
        Me.cmbFuenteToxicos.Name = "cmbFuenteToxicos"
        Me.cmbFuenteToxicos.Size = New System.Drawing.Size(250, 21)
        Me.cmbFuenteToxicos.TabIndex = 3
        '
        'dwToxicos
        '
        Me.dwToxicos.AllowUserToAddRows = False
        Me.dwToxicos.AllowUserToDeleteRows = False
        Me.dwToxicos.AutoGenerateColumns = False
        Me.dwToxicos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwToxicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwToxicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colToxAnnio, Me.colToxMes, Me.colToxValor})
        Me.dwToxicos.DataSource = Me.ToxicosBindingSource
        Me.dwToxicos.Location = New System.Drawing.Point(6, 63)
        Me.dwToxicos.Name = "dwToxicos"
        Me.dwToxicos.Size = New System.Drawing.Size(496, 217)
        Me.dwToxicos.TabIndex = 4
        '
        'colToxAnnio
        '
        Me.colToxAnnio.DataPropertyName = "Annio"
        Me.colToxAnnio.HeaderText = "Año"
        Me.colToxAnnio.Name = "colToxAnnio"
        Me.colToxAnnio.ReadOnly = True
        '
        'colToxMes
        '
        Me.colToxMes.DataPropertyName = "NombreMes"
        Me.colToxMes.HeaderText = "Mes"
        Me.colToxMes.Name = "colToxMes"
        Me.colToxMes.ReadOnly = True
        '
        'colToxValor
        '
        Me.colToxValor.DataPropertyName = "Valor"
        Me.colToxValor.HeaderText = "Valor"
        Me.colToxValor.Name = "colToxValor"
        '
        'Aportacion
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(560, 440)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Aportacion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aportación intermedia"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dwSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCalidad.ResumeLayout(False)
        Me.tbCalidad.PerformLayout()
        Me.tbContaminantes.ResumeLayout(False)
        Me.tbContArbitrarios.ResumeLayout(False)
        Me.tbContArbitrarios.PerformLayout()
        CType(Me.dwCalidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalidadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbContToxicos.ResumeLayout(False)
        Me.tbContToxicos.PerformLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToxicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbFuente As System.Windows.Forms.ComboBox
    Friend WithEvents lblColumna As System.Windows.Forms.Label
    Friend WithEvents cmbColumna As System.Windows.Forms.ComboBox
    Friend WithEvents dwSerie As System.Windows.Forms.DataGridView
    Friend WithEvents colAnnio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbCalidad As System.Windows.Forms.TabPage
    Friend WithEvents tbContaminantes As System.Windows.Forms.TabControl
    Friend WithEvents tbContArbitrarios As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbContaminantes As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbFuenteCalidad As System.Windows.Forms.ComboBox
    Friend WithEvents dwCalidad As System.Windows.Forms.DataGridView
    Friend WithEvents colCalAnnio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCalMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCalValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalidadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbContToxicos As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbContaminantesToxicos As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbFuenteToxicos As System.Windows.Forms.ComboBox
    Friend WithEvents dwToxicos As System.Windows.Forms.DataGridView
    Friend WithEvents colToxAnnio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colToxMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colToxValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToxicosBindingSource As System.Windows.Forms.BindingSource
End Class
