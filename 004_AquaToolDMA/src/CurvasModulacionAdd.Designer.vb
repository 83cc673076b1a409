<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CurvasModulacionAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CurvasModulacionAdd))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.MCcurvasModulacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OctTextBox = New System.Windows.Forms.TextBox()
        Me.NovTextBox = New System.Windows.Forms.TextBox()
        Me.DicTextBox = New System.Windows.Forms.TextBox()
        Me.EneTextBox = New System.Windows.Forms.TextBox()
        Me.FebTextBox = New System.Windows.Forms.TextBox()
        Me.MarTextBox = New System.Windows.Forms.TextBox()
        Me.AbrTextBox = New System.Windows.Forms.TextBox()
        Me.MayTextBox = New System.Windows.Forms.TextBox()
        Me.JunTextBox = New System.Windows.Forms.TextBox()
        Me.JulTextBox = New System.Windows.Forms.TextBox()
        Me.AgoTextBox = New System.Windows.Forms.TextBox()
        Me.SepTextBox = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtCodEscenario = New System.Windows.Forms.TextBox()
        Me.MC_curvasModulacionTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.MC_curvasModulacionTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.MCcurvasModulacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = Nothing
        Me.Cancel_Button.Name = "Cancel_Button"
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
        Me.txtNombre.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "NomCurva", True))
        Me.txtNombre.Font = Nothing
        Me.txtNombre.Name = "txtNombre"
        '
        'MCcurvasModulacionBindingSource
        '
        Me.MCcurvasModulacionBindingSource.DataMember = "MC_curvasModulacion"
        Me.MCcurvasModulacionBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Font = Nothing
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Font = Nothing
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Font = Nothing
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Font = Nothing
        Me.Label13.Name = "Label13"
        '
        'OctTextBox
        '
        Me.OctTextBox.AccessibleDescription = Nothing
        Me.OctTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.OctTextBox, "OctTextBox")
        Me.OctTextBox.BackgroundImage = Nothing
        Me.OctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "oct", True))
        Me.OctTextBox.Font = Nothing
        Me.OctTextBox.Name = "OctTextBox"
        '
        'NovTextBox
        '
        Me.NovTextBox.AccessibleDescription = Nothing
        Me.NovTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NovTextBox, "NovTextBox")
        Me.NovTextBox.BackgroundImage = Nothing
        Me.NovTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "nov", True))
        Me.NovTextBox.Font = Nothing
        Me.NovTextBox.Name = "NovTextBox"
        '
        'DicTextBox
        '
        Me.DicTextBox.AccessibleDescription = Nothing
        Me.DicTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DicTextBox, "DicTextBox")
        Me.DicTextBox.BackgroundImage = Nothing
        Me.DicTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "dic", True))
        Me.DicTextBox.Font = Nothing
        Me.DicTextBox.Name = "DicTextBox"
        '
        'EneTextBox
        '
        Me.EneTextBox.AccessibleDescription = Nothing
        Me.EneTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.EneTextBox, "EneTextBox")
        Me.EneTextBox.BackgroundImage = Nothing
        Me.EneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "ene", True))
        Me.EneTextBox.Font = Nothing
        Me.EneTextBox.Name = "EneTextBox"
        '
        'FebTextBox
        '
        Me.FebTextBox.AccessibleDescription = Nothing
        Me.FebTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FebTextBox, "FebTextBox")
        Me.FebTextBox.BackgroundImage = Nothing
        Me.FebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "feb", True))
        Me.FebTextBox.Font = Nothing
        Me.FebTextBox.Name = "FebTextBox"
        '
        'MarTextBox
        '
        Me.MarTextBox.AccessibleDescription = Nothing
        Me.MarTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.MarTextBox, "MarTextBox")
        Me.MarTextBox.BackgroundImage = Nothing
        Me.MarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "mar", True))
        Me.MarTextBox.Font = Nothing
        Me.MarTextBox.Name = "MarTextBox"
        '
        'AbrTextBox
        '
        Me.AbrTextBox.AccessibleDescription = Nothing
        Me.AbrTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.AbrTextBox, "AbrTextBox")
        Me.AbrTextBox.BackgroundImage = Nothing
        Me.AbrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "abr", True))
        Me.AbrTextBox.Font = Nothing
        Me.AbrTextBox.Name = "AbrTextBox"
        '
        'MayTextBox
        '
        Me.MayTextBox.AccessibleDescription = Nothing
        Me.MayTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.MayTextBox, "MayTextBox")
        Me.MayTextBox.BackgroundImage = Nothing
        Me.MayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "may", True))
        Me.MayTextBox.Font = Nothing
        Me.MayTextBox.Name = "MayTextBox"
        '
        'JunTextBox
        '
        Me.JunTextBox.AccessibleDescription = Nothing
        Me.JunTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.JunTextBox, "JunTextBox")
        Me.JunTextBox.BackgroundImage = Nothing
        Me.JunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "jun", True))
        Me.JunTextBox.Font = Nothing
        Me.JunTextBox.Name = "JunTextBox"
        '
        'JulTextBox
        '
        Me.JulTextBox.AccessibleDescription = Nothing
        Me.JulTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.JulTextBox, "JulTextBox")
        Me.JulTextBox.BackgroundImage = Nothing
        Me.JulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "jul", True))
        Me.JulTextBox.Font = Nothing
        Me.JulTextBox.Name = "JulTextBox"
        '
        'AgoTextBox
        '
        Me.AgoTextBox.AccessibleDescription = Nothing
        Me.AgoTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.AgoTextBox, "AgoTextBox")
        Me.AgoTextBox.BackgroundImage = Nothing
        Me.AgoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "ago", True))
        Me.AgoTextBox.Font = Nothing
        Me.AgoTextBox.Name = "AgoTextBox"
        '
        'SepTextBox
        '
        Me.SepTextBox.AccessibleDescription = Nothing
        Me.SepTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SepTextBox, "SepTextBox")
        Me.SepTextBox.BackgroundImage = Nothing
        Me.SepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "sep", True))
        Me.SepTextBox.Font = Nothing
        Me.SepTextBox.Name = "SepTextBox"
        '
        'txtID
        '
        Me.txtID.AccessibleDescription = Nothing
        Me.txtID.AccessibleName = Nothing
        resources.ApplyResources(Me.txtID, "txtID")
        Me.txtID.BackgroundImage = Nothing
        Me.txtID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "id", True))
        Me.txtID.Font = Nothing
        Me.txtID.Name = "txtID"
        '
        'txtCodEscenario
        '
        Me.txtCodEscenario.AccessibleDescription = Nothing
        Me.txtCodEscenario.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCodEscenario, "txtCodEscenario")
        Me.txtCodEscenario.BackgroundImage = Nothing
        Me.txtCodEscenario.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCcurvasModulacionBindingSource, "CodEscenario", True))
        Me.txtCodEscenario.Font = Nothing
        Me.txtCodEscenario.Name = "txtCodEscenario"
        '
        'MC_curvasModulacionTableAdapter
        '
        Me.MC_curvasModulacionTableAdapter.ClearBeforeFill = True
        '
        'CurvasModulacionAdd
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.txtCodEscenario)
        Me.Controls.Add(Me.OctTextBox)
        Me.Controls.Add(Me.NovTextBox)
        Me.Controls.Add(Me.DicTextBox)
        Me.Controls.Add(Me.EneTextBox)
        Me.Controls.Add(Me.FebTextBox)
        Me.Controls.Add(Me.MarTextBox)
        Me.Controls.Add(Me.AbrTextBox)
        Me.Controls.Add(Me.MayTextBox)
        Me.Controls.Add(Me.JunTextBox)
        Me.Controls.Add(Me.JulTextBox)
        Me.Controls.Add(Me.AgoTextBox)
        Me.Controls.Add(Me.SepTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MinimizeBox = False
        Me.Name = "CurvasModulacionAdd"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.MCcurvasModulacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents MCcurvasModulacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MC_curvasModulacionTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.MC_curvasModulacionTableAdapter
    Friend WithEvents OctTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NovTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DicTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JunTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JulTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtCodEscenario As System.Windows.Forms.TextBox
End Class
