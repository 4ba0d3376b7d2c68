''' <summary>
''' Shows itself as a mostly transparent window: S_SHOW_SCREEN minimizes FrmPrincipal and shows this
''' form at 30% opacity.
''' </summary>
Public Class FrmMurallaCrystal
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding keeps the instance for later S_SHOW_SCREEN calls.
        Me.Hide()
    End Sub

    Private Sub FrmMurallaCrystal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Sub S_SHOW_SCREEN()
        With Me
            .Opacity = 0.3
            FrmPrincipal.WindowState = FormWindowState.Minimized
            .Show()
        End With
    End Sub
End Class
