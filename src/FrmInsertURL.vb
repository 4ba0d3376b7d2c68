''' <summary>
''' Inserts the address of a web image into the message at the caret, as an img line that
''' CLF_Html.F_normalizar_linea_texto passes through to the message page.
''' </summary>
Public Class FrmInsertURL

    Private Sub ButtonInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInsert.Click
        Dim URL As String = TextBox1.Text.Trim
        If URL.Length > 0 Then
            FrmPrincipal.rTXT.SelectedText = vbLf & "<img src=""" & URL & """ />" & vbLf
            TextBox1.Clear()
        End If
        Me.Hide()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Hide()
    End Sub

    Private Sub FrmInsertURL_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub
End Class
