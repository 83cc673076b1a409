' Dialog for creating or editing a scenario, bound to one EscenarioRow. The caller sets Escenario
' before showing the form, which binds the row and switches the contributions-file controls on or
' off. The caller may also set Editar; Load then locks the scenario folder field. Accept returns
' OK only once the five required text boxes are non-empty. Browsing keeps just the chosen file's
' name.
Option Strict On
Option Explicit On

Imports System.IO

Public Class NuevoProyecto

    Private m_Escenario As AQTDataSet.EscenarioRow
    Private m_Editar As Boolean

    Public Property Escenario() As AQTDataSet.EscenarioRow
        Get
            Return m_Escenario
        End Get
        Set(ByVal Value As AQTDataSet.EscenarioRow)
            m_Escenario = Value
            ' The contributions-file box and browse button are enabled only when
            ' DatosAportacionesSimGes equals 3; any other value disables both.
            If m_Escenario.DatosAportacionesSimGes = 3 Then
                ArchAportTextBox.Enabled = True
                btnExaminarAport.Enabled = True
            Else
                ArchAportTextBox.Enabled = False
                btnExaminarAport.Enabled = False
            End If
            ' The row is bound after the enabling step, so the controls show this scenario's
            ' fields.
            Me.EscenarioBindingSource.DataSource = m_Escenario
        End Set
    End Property

    Public WriteOnly Property Editar As Boolean
        Set(ByVal Value As Boolean)
            m_Editar = Value
        End Set
    End Property

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        ' Checks run in order and stop at the first empty box. Text is compared to "" untrimmed,
        ' so spaces pass, and the year fields are not checked as numbers.
        If NomEscenarioTextBox.Text = "" Then
            MsgBox(My.Resources.msgNombreEscenario, MsgBoxStyle.Critical)
            Exit Sub
        End If

        If NomModeloTextBox.Text = "" Then
            MsgBox(My.Resources.msgNombreModelo, MsgBoxStyle.Critical)
            Exit Sub
        End If

        If PathEscenarioTextBox.Text = "" Then
            MsgBox(My.Resources.msgCarpetaEscenario, MsgBoxStyle.Critical)
            Exit Sub
        End If

        If Agnio1TextBox.Text = "" Then
            MsgBox(My.Resources.msgAgnioInicial, MsgBoxStyle.Critical)
            Exit Sub
        End If

        If NumAgniosTextBox.Text = "" Then
            MsgBox(My.Resources.msgNumAgnios, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' On any failed check this line is never reached, so the form stays open.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK


    End Sub

    Private Sub NuevoProyecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Editar works once: it is cleared here, so a later Load without setting it again opens
        ' the folder field for editing.
        If m_Editar = True Then
            m_Editar = False
            PathEscenarioTextBox.Enabled = False

        Else
            PathEscenarioTextBox.Enabled = True
        End If
    End Sub

    Private Sub btnExaminarAport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminarAport.Click


        If ArchivoAportaciones.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Actualizar el DataSet
            ArchAportTextBox.Text = Path.GetFileName(ArchivoAportaciones.FileName)
        End If

    End Sub
End Class
