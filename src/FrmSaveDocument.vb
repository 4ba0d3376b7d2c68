Public Class FrmSaveDocument

    ''' <summary>
    ''' Hide keeps this instance and its entered options available to show again.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        'Esto me cierra la ventana
        Me.Hide()
    End Sub


End Class
