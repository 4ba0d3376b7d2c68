''' <summary>
''' TimerUpdate raises Elapsed every 2000 ms on this form's UI thread.
''' </summary>
Public Class FrmPublicityControl
End Class
