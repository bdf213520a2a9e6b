' Main menu form whose field initializers create the two helper forms and look-and-feel component
' before the constructor runs InitializeComponent; Dispose frees designer components before base
' disposal.
Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resolved against the process's current directory, which need not be the executable's folder.
    ''' </summary>
    Friend INIPATH As String = ".\CFG_MULTISERVER.INI"

    Dim FormSelectserver As selectServerForm = New selectServerForm()
    Dim FormLogin As loginForm = New loginForm()

    Dim DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel = New DevExpress.LookAndFeel.DefaultLookAndFeel()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
