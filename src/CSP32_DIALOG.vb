''' <summary>
''' Modeless progress window that CSP32 and CSP32_OFFLINE show while they copy, compare and
''' import a branch month: MsgLbl says which step runs, ProgressBarControl1 how far it has got.
''' </summary>
Public Class CSP32_DIALOG
End Class
