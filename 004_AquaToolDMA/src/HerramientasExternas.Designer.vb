<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HerramientasExternas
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
        Me.components = New System.ComponentModel.Container()
        Me.dgHerramientas = New System.Windows.Forms.DataGridView()
        Me.colTitulo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colComando = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colProyecto = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colEscenario = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colTipoModelo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colNumeroElemento = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colNombreElemento = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colTipoElemento = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.HerramientasDataSet1 = New AquaToolDMA.HerramientasDataSet()
        Me.btnExaminar = New System.Windows.Forms.Button()
        Me.dlgComando = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgHerramientas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HerramientasDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgHerramientas
        '
        Me.dgHerramientas.AllowUserToResizeRows = False
        Me.dgHerramientas.AutoGenerateColumns = False
        Me.dgHerramientas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgHerramientas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTitulo, Me.colComando, Me.colProyecto, Me.colEscenario, Me.colTipoModelo, Me.colNumeroElemento, Me.colNombreElemento, Me.colTipoElemento})
        Me.dgHerramientas.Location = New System.Drawing.Point(12, 12)
        Me.dgHerramientas.Name = "dgHerramientas"
        Me.dgHerramientas.Size = New System.Drawing.Size(776, 250)
        Me.dgHerramientas.TabIndex = 0
        '
        'colTitulo
        '
        Me.colTitulo.Width = 130
        Me.colTitulo.DataPropertyName = "Titulo"
        Me.colTitulo.HeaderText = "Título"
        Me.colTitulo.Name = "colTitulo"
        '
        'colComando
        '
        Me.colComando.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colComando.DataPropertyName = "Comando"
        Me.colComando.HeaderText = "Comando"
        Me.colComando.Name = "colComando"
        '
        'colProyecto
        '
        Me.colProyecto.Width = 60
        Me.colProyecto.DataPropertyName = "Proyecto"
        Me.colProyecto.HeaderText = "Proyecto"
        Me.colProyecto.Name = "colProyecto"
        '
        'colEscenario
        '
        Me.colEscenario.Width = 60
        Me.colEscenario.DataPropertyName = "Escenario"
        Me.colEscenario.HeaderText = "Escenario"
        Me.colEscenario.Name = "colEscenario"
        '
        'colTipoModelo
        '
        Me.colTipoModelo.Width = 55
        Me.colTipoModelo.DataPropertyName = "TipoModelo"
        Me.colTipoModelo.HeaderText = "Modelo"
        Me.colTipoModelo.Name = "colTipoModelo"
        '
        'colNumeroElemento
        '
        Me.colNumeroElemento.Width = 100
        Me.colNumeroElemento.DataPropertyName = "NumeroElemento"
        Me.colNumeroElemento.HeaderText = "Código elemento"
        Me.colNumeroElemento.Name = "colNumeroElemento"
        '
        'colNombreElemento
        '
        Me.colNombreElemento.Width = 100
        Me.colNombreElemento.DataPropertyName = "NombreElemento"
        Me.colNombreElemento.HeaderText = "Nombre elemento"
        Me.colNombreElemento.Name = "colNombreElemento"
        '
        'colTipoElemento
        '
        Me.colTipoElemento.Width = 90
        Me.colTipoElemento.DataPropertyName = "TipoElemento"
        Me.colTipoElemento.HeaderText = "Tipo elemento"
        Me.colTipoElemento.Name = "colTipoElemento"
        '
        'HerramientasDataSet1
        '
        Me.HerramientasDataSet1.DataSetName = "HerramientasDataSet"
        Me.HerramientasDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnExaminar
        '
        Me.btnExaminar.Location = New System.Drawing.Point(12, 272)
        Me.btnExaminar.Name = "btnExaminar"
        Me.btnExaminar.Size = New System.Drawing.Size(120, 23)
        Me.btnExaminar.TabIndex = 1
        Me.btnExaminar.Text = "Examinar comando..."
        Me.btnExaminar.UseVisualStyleBackColor = True
        '
        'dlgComando
        '
        Me.dlgComando.Filter = "Programas (*.exe)|*.exe|Todos los archivos (*.*)|*.*"
        Me.dlgComando.RestoreDirectory = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(622, 270)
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
        'HerramientasExternas
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(800, 311)
        Me.Controls.Add(Me.dgHerramientas)
        Me.Controls.Add(Me.btnExaminar)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "HerramientasExternas"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Herramientas externas"
        CType(Me.dgHerramientas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HerramientasDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgHerramientas As System.Windows.Forms.DataGridView
    Friend WithEvents colTitulo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colComando As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProyecto As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colEscenario As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colTipoModelo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colNumeroElemento As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colNombreElemento As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colTipoElemento As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents HerramientasDataSet1 As AquaToolDMA.HerramientasDataSet
    Friend WithEvents btnExaminar As System.Windows.Forms.Button
    Friend WithEvents dlgComando As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
