<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AcuiferosTipos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AcuiferosTipos))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.r7 = New System.Windows.Forms.RadioButton
        Me.r8 = New System.Windows.Forms.RadioButton
        Me.r6 = New System.Windows.Forms.RadioButton
        Me.r5 = New System.Windows.Forms.RadioButton
        Me.r4 = New System.Windows.Forms.RadioButton
        Me.r3 = New System.Windows.Forms.RadioButton
        Me.r2 = New System.Windows.Forms.RadioButton
        Me.r1 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.r7)
        Me.GroupBox1.Controls.Add(Me.r8)
        Me.GroupBox1.Controls.Add(Me.r6)
        Me.GroupBox1.Controls.Add(Me.r5)
        Me.GroupBox1.Controls.Add(Me.r4)
        Me.GroupBox1.Controls.Add(Me.r3)
        Me.GroupBox1.Controls.Add(Me.r2)
        Me.GroupBox1.Controls.Add(Me.r1)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'r7
        '
        Me.r7.AccessibleDescription = Nothing
        Me.r7.AccessibleName = Nothing
        resources.ApplyResources(Me.r7, "r7")
        Me.r7.BackgroundImage = Nothing
        Me.r7.Font = Nothing
        Me.r7.Name = "r7"
        Me.r7.TabStop = True
        Me.r7.UseVisualStyleBackColor = True
        '
        'r8
        '
        Me.r8.AccessibleDescription = Nothing
        Me.r8.AccessibleName = Nothing
        resources.ApplyResources(Me.r8, "r8")
        Me.r8.BackgroundImage = Nothing
        Me.r8.Font = Nothing
        Me.r8.Name = "r8"
        Me.r8.TabStop = True
        Me.r8.UseVisualStyleBackColor = True
        '
        'r6
        '
        Me.r6.AccessibleDescription = Nothing
        Me.r6.AccessibleName = Nothing
        resources.ApplyResources(Me.r6, "r6")
        Me.r6.BackgroundImage = Nothing
        Me.r6.Font = Nothing
        Me.r6.Name = "r6"
        Me.r6.TabStop = True
        Me.r6.UseVisualStyleBackColor = True
        '
        'r5
        '
        Me.r5.AccessibleDescription = Nothing
        Me.r5.AccessibleName = Nothing
        resources.ApplyResources(Me.r5, "r5")
        Me.r5.BackgroundImage = Nothing
        Me.r5.Font = Nothing
        Me.r5.Name = "r5"
        Me.r5.TabStop = True
        Me.r5.UseVisualStyleBackColor = True
        '
        'r4
        '
        Me.r4.AccessibleDescription = Nothing
        Me.r4.AccessibleName = Nothing
        resources.ApplyResources(Me.r4, "r4")
        Me.r4.BackgroundImage = Nothing
        Me.r4.Font = Nothing
        Me.r4.Name = "r4"
        Me.r4.TabStop = True
        Me.r4.UseVisualStyleBackColor = True
        '
        'r3
        '
        Me.r3.AccessibleDescription = Nothing
        Me.r3.AccessibleName = Nothing
        resources.ApplyResources(Me.r3, "r3")
        Me.r3.BackgroundImage = Nothing
        Me.r3.Font = Nothing
        Me.r3.Name = "r3"
        Me.r3.TabStop = True
        Me.r3.UseVisualStyleBackColor = True
        '
        'r2
        '
        Me.r2.AccessibleDescription = Nothing
        Me.r2.AccessibleName = Nothing
        resources.ApplyResources(Me.r2, "r2")
        Me.r2.BackgroundImage = Nothing
        Me.r2.Font = Nothing
        Me.r2.Name = "r2"
        Me.r2.TabStop = True
        Me.r2.UseVisualStyleBackColor = True
        '
        'r1
        '
        Me.r1.AccessibleDescription = Nothing
        Me.r1.AccessibleName = Nothing
        resources.ApplyResources(Me.r1, "r1")
        Me.r1.BackgroundImage = Nothing
        Me.r1.Font = Nothing
        Me.r1.Name = "r1"
        Me.r1.TabStop = True
        Me.r1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AcuiferosTipos
        '
        Me.AcceptButton = Me.Button1
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AcuiferosTipos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents r1 As System.Windows.Forms.RadioButton
    Friend WithEvents r2 As System.Windows.Forms.RadioButton
    Friend WithEvents r3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents r4 As System.Windows.Forms.RadioButton
    Friend WithEvents r5 As System.Windows.Forms.RadioButton
    Friend WithEvents r6 As System.Windows.Forms.RadioButton
    Friend WithEvents r7 As System.Windows.Forms.RadioButton
    Friend WithEvents r8 As System.Windows.Forms.RadioButton
End Class
