' Stand-in for DevExpress.XtraEditors XtraForm, SimpleButton, LabelControl
' (LabelAutoSizeMode), PanelControl, GroupControl, ProgressBarControl
' (RepositoryItemProgressBar), NavigatorButton and
' NavigatorButtonClickEventArgs: the plain Windows Forms control nearest to each.
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Friend Module BorderMap
        Public Function ToWinForms(ByVal b As BorderStyles) As System.Windows.Forms.BorderStyle
            Select Case b
                Case BorderStyles.NoBorder : Return System.Windows.Forms.BorderStyle.None
                Case BorderStyles.Style3D : Return System.Windows.Forms.BorderStyle.Fixed3D
            End Select
            Return System.Windows.Forms.BorderStyle.FixedSingle
        End Function
    End Module

    ''' <summary>A form; GetAllowSkin is asked by the look-and-feel code (no skins here).</summary>
    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Protected Overridable Function GetAllowSkin() As Boolean
            Return Not DesignMode AndAlso LookAndFeel.UseDefaultLookAndFeel
        End Function
    End Class

    Public Class SimpleButton
        Inherits Button

        Private fStyle As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AllowFocus As Boolean = True

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
            UseVisualStyleBackColor = True
        End Sub

        ''' <summary>A click takes the focus, so a grid holding it posts its pending edit before the Click handlers run.</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If AllowFocus Then DevExpress.XtraGrid.GridControl.PostFocusedGrid(FindForm())
            MyBase.OnClick(e)
        End Sub

        Public Property ButtonStyle As BorderStyles
            Get
                Return fStyle
            End Get
            Set(ByVal value As BorderStyles)
                fStyle = value
                FlatStyle = If(value = BorderStyles.Flat OrElse value = BorderStyles.UltraFlat OrElse value = BorderStyles.HotFlat OrElse value = BorderStyles.NoBorder, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property
    End Class

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    ''' <summary>A label; Appearance.TextOptions.HAlignment gives its alignment, AutoSizeMode its sizing.</summary>
    Public Class LabelControl
        Inherits Label

        Private fMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private fBorder As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Private Sub ApplyAppearance(ByVal sender As Object, ByVal e As EventArgs)
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions Then TextAlign = Appearance.TextOptions.ToContent(ContentAlignment.TopLeft)
            ImageAlign = Appearance.ImageAlign
        End Sub

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return fMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                fMode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return fBorder
            End Get
            Set(ByVal value As BorderStyles)
                fBorder = value
                MyBase.BorderStyle = If(value = BorderStyles.Default OrElse value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, BorderMap.ToWinForms(value))
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            ' Appearance options are set after the text by the designer: keep the alignment
            If Appearance.Options.UseTextOptions Then TextAlign = Appearance.TextOptions.ToContent(ContentAlignment.TopLeft)
        End Sub

        ''' <summary>The text's size and the border: mono leaves the border out unless text rendering is the compatible one.</summary>
        Public Overrides Function GetPreferredSize(ByVal proposedSize As Size) As Size
            If UseCompatibleTextRendering Then Return MyBase.GetPreferredSize(proposedSize)
            Return MyBase.GetPreferredSize(proposedSize) + (Size - ClientSize)
        End Function

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            If fMode = LabelAutoSizeMode.Vertical AndAlso Not AutoSize Then
                Dim need = TextRenderer.MeasureText(Text, Font, New Size(Width, Integer.MaxValue), TextFormatFlags.WordBreak).Height
                If need > Height Then Height = need
            End If
        End Sub
    End Class

    ''' <summary>A panel; BorderStyle in DevExpress terms; ISupportInitialize for the designer.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private fBorder As BorderStyles = BorderStyles.Default
        Private fInit As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return fBorder
            End Get
            Set(ByVal value As BorderStyles)
                fBorder = value
                MyBase.BorderStyle = BorderMap.ToWinForms(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            If fInit = 0 Then PerformLayout()
        End Sub
    End Class

    ''' <summary>A captioned group box; ShowCaption = False hides the caption.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private fShowCaption As Boolean = True
        Private fText As String = ""
        Private fInit As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' No Changed handler is attached to this appearance, so its font reaches the group box
        ''' only at the outermost EndInit and its other settings not at all, whereas DevExpress
        ''' applies a group's caption appearance whenever it changes.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Property ShowCaption As Boolean
            Get
                Return fShowCaption
            End Get
            Set(ByVal value As Boolean)
                fShowCaption = value
                MyBase.Text = If(value, fText, "")
            End Set
        End Property

        ''' <summary>The caption; while it is hidden the group box (which paints Text) gets none.</summary>
        Public Overrides Property Text As String
            Get
                ' While ShowCaption is False this returns an empty string, unlike DevExpress,
                ' where GroupControl.Text keeps the caption text and ShowCaption only stops it
                ' from being painted.
                Return If(fShowCaption, fText, "")
            End Get
            Set(ByVal value As String)
                fText = If(value, "")
                MyBase.Text = If(fShowCaption, fText, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            ' the caption font only changes the caption; the children keep their own fonts
            If fInit = 0 AndAlso AppearanceCaption.Font IsNot Nothing Then
                Dim keep As New Dictionary(Of Control, Font)
                For Each c As Control In Controls : keep(c) = c.Font : Next
                Font = AppearanceCaption.Font
                For Each kv In keep : kv.Key.Font = kv.Value : Next
            End If
        End Sub
    End Class

    ''' <summary>A progress bar: Position between Minimum and Maximum, Increment, Reset.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New Repository.RepositoryItemProgressBar

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal v As Integer)
                Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                Position = Convert.ToInt32(v)
            End Set
        End Property

        Public Shadows Sub Increment(ByVal value As Integer)
            Position = Position + value
            Update()
        End Sub

        Public Sub Reset()
            Position = Minimum
        End Sub
    End Class

    Public Enum NavigatorButtonType
        First = 0
        PrevPage = 1
        Prev = 2
        [Next] = 3
        NextPage = 4
        Last = 5
        Append = 6
        Remove = 7
        Edit = 8
        EndEdit = 9
        CancelEdit = 10
    End Enum

    ''' <summary>A button of a data navigator (a grid's embedded navigator).</summary>
    Public Class NavigatorButton
        Public Property ButtonType As NavigatorButtonType
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True

        Public Sub New(ByVal type As NavigatorButtonType)
            ButtonType = type
        End Sub
    End Class

    ''' <summary>A navigator button click; Handled = True stops the navigator's own action.</summary>
    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As NavigatorButton
        Public Property Handled As Boolean

        Public Sub New(ByVal button As NavigatorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub NavigatorButtonClickEventHandler(ByVal sender As Object, ByVal e As NavigatorButtonClickEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' This class is empty here, so it has none of the settings, such as Minimum and Maximum, that
    ''' DevExpress keeps on this item; the bar's range comes from the ProgressBar's own Minimum and
    ''' Maximum instead.
    ''' </summary>
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

End Namespace
