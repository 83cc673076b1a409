<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen1))
        Me.Button1 = New System.Windows.Forms.Button
        Me.AquaTool = New System.Windows.Forms.PictureBox
        Me.soldaria = New System.Windows.Forms.PictureBox
        Me.veldevik = New System.Windows.Forms.PictureBox
        Me.Copyright = New System.Windows.Forms.Label
        Me.Version = New System.Windows.Forms.Label
        CType(Me.AquaTool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soldaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.veldevik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Location = New System.Drawing.Point(545, 236)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 33)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Aceptar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'AquaTool
        '
        Me.AquaTool.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AquaTool.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AquaTool.Image = CType(resources.GetObject("AquaTool.Image"), System.Drawing.Image)
        Me.AquaTool.Location = New System.Drawing.Point(12, 31)
        Me.AquaTool.Name = "AquaTool"
        Me.AquaTool.Size = New System.Drawing.Size(313, 95)
        Me.AquaTool.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AquaTool.TabIndex = 6
        Me.AquaTool.TabStop = False
        '
        'soldaria
        '
        Me.soldaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soldaria.Cursor = System.Windows.Forms.Cursors.Hand
        Me.soldaria.Image = CType(resources.GetObject("soldaria.Image"), System.Drawing.Image)
        Me.soldaria.Location = New System.Drawing.Point(442, 31)
        Me.soldaria.Name = "soldaria"
        Me.soldaria.Size = New System.Drawing.Size(237, 97)
        Me.soldaria.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.soldaria.TabIndex = 7
        Me.soldaria.TabStop = False
        '
        'veldevik
        '
        Me.veldevik.BackColor = System.Drawing.Color.White
        Me.veldevik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.veldevik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.veldevik.Image = CType(resources.GetObject("veldevik.Image"), System.Drawing.Image)
        Me.veldevik.Location = New System.Drawing.Point(442, 134)
        Me.veldevik.Name = "veldevik"
        Me.veldevik.Size = New System.Drawing.Size(237, 79)
        Me.veldevik.TabIndex = 8
        Me.veldevik.TabStop = False
        '
        'Copyright
        '
        Me.Copyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Copyright.AutoSize = True
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Copyright.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.ForeColor = System.Drawing.Color.White
        Me.Copyright.Location = New System.Drawing.Point(12, 256)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(68, 14)
        Me.Copyright.TabIndex = 10
        Me.Copyright.Text = "Copyright"
        '
        'Version
        '
        Me.Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.White
        Me.Version.Location = New System.Drawing.Point(12, 236)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(278, 20)
        Me.Version.TabIndex = 9
        Me.Version.Text = "Version {0}.{1:00}"
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(691, 281)
        Me.ControlBox = False
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.veldevik)
        Me.Controls.Add(Me.soldaria)
        Me.Controls.Add(Me.AquaTool)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.Opacity = 0.75
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.AquaTool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soldaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.veldevik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AquaTool As System.Windows.Forms.PictureBox
    Friend WithEvents soldaria As System.Windows.Forms.PictureBox
    Friend WithEvents veldevik As System.Windows.Forms.PictureBox
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label

End Class
