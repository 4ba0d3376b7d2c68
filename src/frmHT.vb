Public Class frmHT

    Public Sub New()
        ' The controls are created here, so they must not be touched before this call.
        Me.InitializeComponent()

        Dim pagina As String = "http://www.vendor.example/sys/example.htm"
        Me.WebBrowser1.Navigate(pagina)
        Me.Text = pagina
    End Sub

    ' Navigate returns before the page is loaded: its source is read once it is.
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        RichTextBox1.Text = WebBrowser1.DocumentText
    End Sub


    Private Sub frmHT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
