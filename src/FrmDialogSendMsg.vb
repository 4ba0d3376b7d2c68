''' <summary>
''' Declares a class whose body holds no members or event handlers.
''' </summary>
Public Class FrmDialogSendMsg

End Class
