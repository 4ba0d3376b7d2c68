''' <summary>
''' Shows help pages in an embedded browser with home, back, forward and refresh buttons, and
''' reports load progress in a status label. Each navigation sets the label to an in-progress
''' message and each completed document replaces it with a loaded message. A user close only hides
''' the form, so the same instance and its history can be shown again.
''' </summary>
Public Class FrmHelp

    ''' <summary>
    ''' Cancelling the user's close and hiding keeps this instance and its browser history alive, so
    ''' the form can be shown again instead of being disposed. An exit or shutdown still closes it.
    ''' </summary>
    Private Sub FrmHelp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Public so callers can reset the browser to the fixed help start page, the same path the home
    ''' button takes.
    ''' </summary>
    Public Sub s_navigate_home_page()

        Dim path_help_page As String = "http://www.vendor.example/help/index.html"

        With Me
            .WebBrowser1.Navigate(path_help_page)
        End With


    End Sub

    Private Sub FrmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ToolStripStatusLabel1.Text = "Carga completa."

    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ToolStripStatusLabel1.Text = "Accediendo a contenido..."
    End Sub

    Private Sub ToolStripButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHome.Click
        s_navigate_home_page()


    End Sub

    Private Sub ToolStripButtonForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonForward.Click
        ' When there is no history entry in that direction, GoForward and GoBack return False and
        ' the page stays as it is.
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBack.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRefresh.Click
        WebBrowser1.Refresh()
    End Sub
End Class
