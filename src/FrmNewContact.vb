''' <summary>
''' Dialog that adds a name and e-mail to FrmPrincipal.BiblioContacts, saves the library file, and
''' reloads the contact panel.
''' </summary>
Public Class FrmNewContact
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' The designer starts the save button disabled; typing in either box turns it on.
    ''' </summary>
    Private Sub TextBoxName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxName.TextChanged
        ButtonSaveContact.Enabled = True
    End Sub
    Private Sub TextBoxEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEmail.TextChanged
        ButtonSaveContact.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns True only when the name is non-empty, the e-mail contains "@", and saving the
    ''' library did not throw. Both fields are always checked, so both errors can show at once.
    ''' </summary>
    Public Function REDIREC_GUARDAR_NUEVO_CONTACTO() As Boolean
        'Inicializar Estructura nuevo contacto
        Dim my_new_contact As New ZenteDex.Structures.Estructura_datos_nuevo_contacto
        'Declaracion de variables de salida
        Dim booleano_salida As Boolean = True
        With my_new_contact
            'Guardar nombre del contacto
            Me.ErrorProvider1.Dispose()
            ' Only an empty name is rejected; a name of just spaces passes.
            If (TextBoxName.Text.Length > 0) Then
                .Nombre = TextBoxName.Text
            Else
                booleano_salida = False
                Me.ErrorProvider1.SetError(TextBoxName, "No hay un nombre definido para este usuario.")
            End If

            '--------------------------------------------------------------------------------------------

            'Guardar Mail del contacto
            If (TextBoxEmail.Text.Contains("@") And TextBoxEmail.Text.Length > 0) Then
                .E_Mail = TextBoxEmail.Text
            Else
                booleano_salida = False
                Me.ErrorProvider1.SetError(TextBoxEmail, "Escriba una dirección de correo válida, en formato (ejemplo@hotmail.com)")
            End If
        End With

        '--------------------------------------------------------------------------------------------
        'Si no ubo errores, entonces proceder a guardar el contacto.
        If booleano_salida Then
            'Agregar nuevo contacto
            With FrmPrincipal.BiblioContacts
                ' The contact goes into the in-memory list before the file is written. If writing
                ' throws, it leaves the list again, the form says so and False is returned.
                .ArrayBiblio.Add(my_new_contact)
            End With
            'Ahora se va a modificar el archivo de la biblioteca, para cargar este nuevo contacto
            Try
                'Guardar los cambios en la biblioteca personal de contactos
                FrmPrincipal.S_serializar_biblioteca_de_contactos()
            Catch
                FrmPrincipal.BiblioContacts.ArrayBiblio.Remove(my_new_contact)
                Me.ErrorProvider1.SetError(ButtonSaveContact, "No ha sido posible guardar el contacto.")
                booleano_salida = False
            End Try
            'Llamar al procedimiento global para actualizar la biblioteca de contactos en el panelbox interno
            Call FrmPrincipal.PanelBox_Cargar_Biblioteca(FrmPrincipal.BiblioContacts)
        End If
        Return booleano_salida
    End Function

    Private Sub ButtonSaveContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveContact.Click
        'Redireccionar funcion principal
        Dim estado_final As Boolean = REDIREC_GUARDAR_NUEVO_CONTACTO()
        If estado_final Then
            LabelInfor.Text = "El nuevo contacto se guardó satisfactóriamente."
            ' The timer interval is 4000 ms, so the message clears after about four seconds.
            TimerClsInfor.Start()
        End If
    End Sub

    ''' <summary>
    ''' The user's close is cancelled and the form is hidden instead, so the same instance and its typed
    ''' values stay alive for the next time it is shown.
    ''' </summary>
    Private Sub FrmNewContact_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub

    Private Sub FrmNewContact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            .Text = "Agregar nuevo contacto - ZenteDex Messenger 1.0"
            .LabelInfor.BackColor = Color.Transparent
            .TextBoxName.Focus()
        End With
    End Sub

    Private Sub TimerClsInfor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClsInfor.Tick
        LabelInfor.Text = ""
        TimerClsInfor.Stop()
    End Sub

    Private Sub ButtonRenove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With Me
            .TextBoxEmail.Text = ""
            .TextBoxName.Text = ""
            .TextBoxName.Focus()
        End With
    End Sub
End Class
