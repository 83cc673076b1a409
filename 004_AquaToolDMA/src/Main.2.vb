Option Compare Binary
Option Explicit On
Option Strict On

Imports System

Partial Public Class Main

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the form's own state and then builds its controls. The state comes first so it already
    ''' exists if any event handler runs while InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()

        ' AqtData and clsPrint are created once per window and kept for its whole life. Nothing
        ' here replaces them later.
        AqtData = New Data()
        clsPrint = New Print()
        VerFichas = True
        ' Counter for child forms, starting from zero for each new main window.
        m_ChildFormNumber = 0

        '' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
