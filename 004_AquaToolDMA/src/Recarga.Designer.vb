<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Recarga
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Recarga))
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtCaudal = New System.Windows.Forms.TextBox
        Me.RecargaArtifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAccionElem = New System.Windows.Forms.ComboBox
        Me.TAuxAccElemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.RecargaArtifTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.RecargaArtifTableAdapter
        Me.TAuxAccElemTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.TAuxAccElemTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.RecargaArtifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAuxAccElemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleDescription = Nothing
        Me.btnCancelar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.BackgroundImage = Nothing
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Font = Nothing
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleDescription = Nothing
        Me.btnAceptar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.BackgroundImage = Nothing
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAceptar.Font = Nothing
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'txtNombre
        '
        Me.txtNombre.AccessibleDescription = Nothing
        Me.txtNombre.AccessibleName = Nothing
        resources.ApplyResources(Me.txtNombre, "txtNombre")
        Me.txtNombre.BackgroundImage = Nothing
        Me.txtNombre.Font = Nothing
        Me.txtNombre.Name = "txtNombre"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.txtCaudal)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.cmbAccionElem)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtCaudal
        '
        Me.txtCaudal.AccessibleDescription = Nothing
        Me.txtCaudal.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCaudal, "txtCaudal")
        Me.txtCaudal.BackgroundImage = Nothing
        Me.txtCaudal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecargaArtifBindingSource, "QMaxRecarga", True))
        Me.txtCaudal.Font = Nothing
        Me.txtCaudal.Name = "txtCaudal"
        '
        'RecargaArtifBindingSource
        '
        Me.RecargaArtifBindingSource.DataMember = "RecargaArtif"
        Me.RecargaArtifBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'cmbAccionElem
        '
        Me.cmbAccionElem.AccessibleDescription = Nothing
        Me.cmbAccionElem.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbAccionElem, "cmbAccionElem")
        Me.cmbAccionElem.BackgroundImage = Nothing
        Me.cmbAccionElem.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RecargaArtifBindingSource, "AccElemRecarga", True))
        Me.cmbAccionElem.DataSource = Me.TAuxAccElemBindingSource
        Me.cmbAccionElem.DisplayMember = "NOMBRE"
        Me.cmbAccionElem.Font = Nothing
        Me.cmbAccionElem.FormattingEnabled = True
        Me.cmbAccionElem.Name = "cmbAccionElem"
        Me.cmbAccionElem.ValueMember = "CODAcElem"
        '
        'TAuxAccElemBindingSource
        '
        Me.TAuxAccElemBindingSource.DataMember = "TAuxAccElem"
        Me.TAuxAccElemBindingSource.DataSource = Me.AQTDataSet
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'RecargaArtifTableAdapter
        '
        Me.RecargaArtifTableAdapter.ClearBeforeFill = True
        '
        'TAuxAccElemTableAdapter
        '
        Me.TAuxAccElemTableAdapter.ClearBeforeFill = True
        '
        'Recarga
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Recarga"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.RecargaArtifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAuxAccElemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtCaudal As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAccionElem As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents RecargaArtifBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecargaArtifTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.RecargaArtifTableAdapter
    Friend WithEvents TAuxAccElemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAuxAccElemTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.TAuxAccElemTableAdapter
End Class
