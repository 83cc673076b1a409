''' <summary>
''' A dialog that shows licence details. Each property reads or writes one text box directly, so its
''' value lives only in the form's controls. Setting f also checks the stored licence and writes the
''' outcome to the status label. OK and Cancel only set the DialogResult and close the form.
''' </summary>
Public Class Licencia

    Public Property Nombre() As String
        Get
            Return txtNombre.Text
        End Get
        Set(ByVal value As String)
            txtNombre.Text = value
        End Set
    End Property

    Public Property Nif() As String
        Get
            Return txtNif.Text
        End Get
        Set(ByVal value As String)
            txtNif.Text = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return txtEmail.Text
        End Get
        Set(ByVal value As String)
            txtEmail.Text = value
        End Set
    End Property

    Public Property Codigo() As String
        Get
            Return txtCodigo.Text
        End Get
        Set(ByVal value As String)
            txtCodigo.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Información de la comprobación y límites de elementos. Al asignarla se muestra también el
    ''' resultado de comprobar la licencia guardada.
    ''' </summary>
    Public Property f() As String
        Get
            Return txtInfo.Text
        End Get
        Set(ByVal value As String)
            txtInfo.Text = value
            ' A new Licencia object calls Ver each time f is set. The label therefore reflects the
            ' stored licence at that moment, not any text typed into the fields.
            If New AQTEscrituraDatos.Licencia().Ver() Then
                lblEstado.Text = "Licencia encontrada."
            Else
                lblEstado.Text = "No hay licencia: el programa funciona en modo DEMO, con los límites de elementos siguientes."
            End If
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
