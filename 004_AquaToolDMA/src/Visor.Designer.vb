<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Visor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Visor))
        Me.dlgAdjuntarArchivo = New System.Windows.Forms.OpenFileDialog()
        Me.AxEsquema1 = New AxSolvaNix.AxEsquema()
        CType(Me.AxEsquema1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dlgAdjuntarArchivo
        '
        resources.ApplyResources(Me.dlgAdjuntarArchivo, "dlgAdjuntarArchivo")
        '
        'AxEsquema1
        '
        resources.ApplyResources(Me.AxEsquema1, "AxEsquema1")
        Me.AxEsquema1.Name = "AxEsquema1"
        Me.AxEsquema1.OcxState = CType(resources.GetObject("AxEsquema1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'Visor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.AxEsquema1)
        Me.DoubleBuffered = True
        Me.Name = "Visor"
        Me.ShowInTaskbar = False
        CType(Me.AxEsquema1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dlgAdjuntarArchivo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AxEsquema1 As AxSolvaNix.AxEsquema
End Class
