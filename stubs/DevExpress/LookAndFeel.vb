' Stand-in for DevExpress.LookAndFeel (UserLookAndFeel, DefaultLookAndFeel, LookAndFeelStyle) and
' DevExpress.XtraTabbedMdi.XtraTabbedMdiManager. Skins are not drawn: the settings are kept so the
' program can read them back; MDI children stay plain MDI windows.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.LookAndFeel

    ''' <summary>
    ''' Only Flat and Skin are declared here, while DevExpress's LookAndFeelStyle also offers
    ''' UltraFlat, Style3D, Office2003 and WindowsXP.
    ''' </summary>
    Public Enum LookAndFeelStyle
        Flat = 0
        Skin = 4
    End Enum

    Public Class UserLookAndFeel
        Private Shared ReadOnly fDefault As New UserLookAndFeel
        ''' <summary>
        ''' These are plain stored properties: changing them raises no StyleChanged event and
        ''' repaints nothing, unlike DevExpress's UserLookAndFeel, which also offers SetSkinStyle to
        ''' change skin and style together.
        ''' </summary>
        Public Property SkinName As String = "DevExpress Style"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return fDefault
            End Get
        End Property
    End Class

    ''' <summary>The application-wide look and feel: its LookAndFeel is UserLookAndFeel.Default.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    Public Class MdiPageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    ''' <summary>Kept as settings only; MdiParent's background takes Appearance.BackColor.</summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private fParent As Form
        Private fInit As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New MdiPageAppearance
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property MdiParent As Form
            Get
                Return fParent
            End Get
            Set(ByVal value As Form)
                fParent = value
                If fInit = 0 Then ApplyBackColor()
            End Set
        End Property

        Private Sub ApplyBackColor()
            If fParent Is Nothing OrElse Appearance.BackColor.IsEmpty Then Return
            For Each c As Control In fParent.Controls
                If TypeOf c Is MdiClient Then c.BackColor = Appearance.BackColor
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            If fInit = 0 Then ApplyBackColor()
        End Sub
    End Class

End Namespace
