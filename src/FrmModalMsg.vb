''' <summary>
''' Asks the user, in Spanish, whether to set up the sending signature parameters needed for
''' encrypted messages now. The answer reaches the caller through DialogResult, which is set to Yes
''' or No when the accept button is pressed.
''' </summary>
Public Class FrmModalMsg

    ''' <summary>
    ''' Closes without assigning Yes or No.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FrmModalMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            .LabelMsg.Text = "Para poder enviar mensajes cifrados desde ZenteDex Messenger " & _
                             "necesitará configurar los parámetros de firma de envío. " & _
                             "¿Desea hacerlo ahora?"
            Me.RadioButtonOptionYes.Text = "Sí, quiero envíar ahora mismo correo desde ZenteDex Messenger."
            Me.RadioButtonOptionNo.Text = "No, lo haré más adelante."
            ' Yes is preselected, so accepting without changing the options returns Yes.
            Me.RadioButtonOptionYes.Checked = True
        End With
    End Sub

    Private Sub ButtonAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAceptar.Click
        If Me.RadioButtonOptionNo.Checked Then
            Me.DialogResult = Windows.Forms.DialogResult.No
        End If
        If Me.RadioButtonOptionYes.Checked Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
        ' Hides the form instead of closing it.
        Me.Hide()
    End Sub
End Class
