''' <summary>
''' Small control window: one button hides the form, keeping the instance so it can be shown again,
''' and the other calls FrmPrincipal's F_GET_file_download_urlpublicity routine.
''' </summary>
Public Class FrmPublicityControl

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FrmPrincipal.F_GET_file_download_urlpublicity()
    End Sub
End Class
