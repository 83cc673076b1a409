' Declares the controls of the application's main window and the state it keeps while running. The
' controls are a menu strip, a tool strip, a status strip, a tooltip and a save-file dialog. The
' state is the open file name, a shared Data object, handles to Visor, Masas and Gis2Simges
' windows, a Print helper and a display flag. Dispose releases the designer's component container
' before the base Form cleans up. Most controls are declared WithEvents, so handlers elsewhere in
' the class can attach to them with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container only exists if the designer added components that need it, so the Nothing
        ' check prevents a null reference. The disposing test skips managed cleanup when the call
        ' comes from finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, including finalization, so the base Form always releases its own
        ' resources after the container is handled.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Five numbered menu item fields and the separator declared two lines below form a fixed set
    ''' of slots. The count here is the upper bound any code filling them can use.
    ''' </summary>
    Friend WithEvents MRU1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MRU2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MRUSep As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MRU3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MRU4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MRU5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GisSimGesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripLabel only displays text in the tool strip.
    ''' </summary>
    Friend WithEvents Escenario As System.Windows.Forms.ToolStripLabel
    Friend WithEvents mnuVer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Declared as a ToolStripSeparator despite its name, so it is never clickable and has no Click
    ''' event to handle.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnFicha As System.Windows.Forms.ToolStripButton
    Friend WithEvents ModelosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimGesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GescalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSimGesParametros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCalidadParametros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGesCalCrearArchivosDeDatos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSimGesCrearArchivosDeDatos As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A dialog declared at form level keeps its last chosen folder and file name between uses
    ''' while the form lives.
    ''' </summary>
    Friend WithEvents Save1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuEjecutarSimges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEjecutarGesCal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Parent menu item; the two items declared right after it are Friend WithEvents fields that
    ''' handlers can attach to independently.
    ''' </summary>
    Friend WithEvents mnuNudoFinal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAsiganarNudoFinal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDesasignarNudoFinal As System.Windows.Forms.ToolStripMenuItem


#Region "Variables"


    ''' <summary>
    ''' An Integer field starts at 0 until code in the class changes it.
    ''' </summary>
    Private m_ChildFormNumber As Integer
    Public m_FileName As String     'nombre del archivo MDB
    ''' <summary>
    ''' Public, so other forms can reach this shared Data object through the main form instance. It
    ''' is Nothing until assigned, so callers must not use it before then.
    ''' </summary>
    Public AqtData As Data  'objeto global para el acceso a datos
    ''' <summary>
    ''' Friend rather than Private, so other code in the same assembly can read or replace this
    ''' reference. WithEvents rewires any Handles-based handlers whenever it is reassigned.
    ''' </summary>
    Friend WithEvents chVisor As Visor
    ''' <summary>
    ''' With WithEvents, assigning a new Masas instance detaches handlers from the old one and
    ''' attaches them to the new one. Setting it to Nothing detaches them entirely.
    ''' </summary>
    Private WithEvents chMasas As Masas
    ''' <summary>
    ''' Not declared WithEvents, so events raised by this Print object cannot be handled with
    ''' Handles clauses in this class.
    ''' </summary>
    Private clsPrint As Print
    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Private VerFichas As Boolean    'Flag para mostrar las fichas
    ''' <summary>
    ''' Private and WithEvents, so only this class can attach Handles-based handlers to this
    ''' window's events.
    ''' </summary>
    Private WithEvents chGis2Simges As Gis2Simges
#End Region


End Class
