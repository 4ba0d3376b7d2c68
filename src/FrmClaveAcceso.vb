''' <summary>
''' Password gate form: the typed key is compared with Carga.P_CLAVE_ACCESO.ClaveiD, ignoring case.
''' A match closes the form and calls Carga.s_show_forms, a mismatch flags the text box, and Cancel
''' ends the program.
''' </summary>
Public Class FrmClaveAcceso

    Private Sub FrmClaveAcceso_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.LabelSplash.Text = "Esta aplicación está protegida mediante clave."

        Me.TextBox1.Focus()

    End Sub

    Private Sub ButtonValidar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonValidar.Click


        Dim claveIng As String = ""

        claveIng = Me.TextBox1.Text.ToUpper

        ErrorProvider1.Dispose()

        ErrorProvider1.SetIconAlignment(Me.TextBox1, ErrorIconAlignment.BottomLeft)

        ' Both sides are uppercased, so "abc" and "ABC" match the same stored key.
        If claveIng.ToUpper = Carga.P_CLAVE_ACCESO.ClaveiD.ToUpper Then

            Me.Close()

            Call Carga.s_show_forms()

        Else
            ErrorProvider1.SetError(Me.TextBox1, "La clave no es correcta.")

        End If

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.Click

        End

    End Sub
End Class
