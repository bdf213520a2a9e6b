' Stand-in for DevExpress.XtraEditors BaseEdit, TextEdit, ButtonEdit, MemoEdit, PopupContainerEdit
' and PopupContainerControl: a Control hosting a Windows Forms TextBox (plus buttons), keeping
' EditValue and Text in step through the editor's Properties (mask, formats).
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Base of the editors: EditValue with EditValueChanging (cancellable) and EditValueChanged,
    ''' Properties, and an inner WinForms control that takes the focus and the keys.</summary>
    <DefaultEvent("EditValueChanged")>
    Public Class BaseEdit
        Inherits Control

        Private fProperties As RepositoryItem
        Private fInner As Control
        Protected fEditValue As Object
        Protected fUpdating As Integer
        Public Property EnterMoveNextControl As Boolean
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            fProperties = CreateProperties()
            fProperties.OwnerEdit = Me
            AddHandler fProperties.PropertiesChanged, Sub() OnPropertiesChanged()
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItem
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return fProperties
            End Get
        End Property

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property

        ''' <summary>The WinForms control that does the editing; its keys, clicks and focus are this editor's.</summary>
        Protected Property InnerControl As Control
            Get
                Return fInner
            End Get
            Set(ByVal value As Control)
                fInner = value
                If value Is Nothing Then Return
                AddHandler value.KeyDown, AddressOf InnerKeyDown
                AddHandler value.KeyUp, Sub(s, e) OnKeyUp(e)
                AddHandler value.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler value.Click, Sub(s, e) OnClick(e)
                AddHandler value.DoubleClick, Sub(s, e) OnDoubleClick(e)
                AddHandler value.MouseDown, Sub(s, e) OnMouseDown(e)
                AddHandler value.MouseUp, Sub(s, e) OnMouseUp(e)
            End Set
        End Property

        Private Sub InnerKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Enter AndAlso Not e.Control AndAlso Not e.Alt AndAlso EnterMoveNextControl AndAlso AllowEnterMove() Then
                e.Handled = True : e.SuppressKeyPress = True
                MoveNext()
            End If
        End Sub

        Protected Overridable Function AllowEnterMove() As Boolean
            Return True
        End Function

        ''' <summary>Moves the focus to the next control in the tab order of the form.</summary>
        Protected Sub MoveNext()
            Dim start As Control = If(fInner, Me)
            Dim host As Control = FindForm()
            If host Is Nothing Then host = Parent
            If host IsNot Nothing Then host.SelectNextControl(start, True, True, True, True)
        End Sub

        Public Overridable Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(ByVal value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        Friend Shared Function ValuesEqual(ByVal a As Object, ByVal b As Object) As Boolean
            Dim aNull = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bNull = b Is Nothing OrElse TypeOf b Is DBNull
            If aNull OrElse bNull Then Return a Is b OrElse (aNull AndAlso bNull AndAlso Object.Equals(a, b))
            Return a.GetType() Is b.GetType() AndAlso a.Equals(b)
        End Function

        ''' <summary>Changes EditValue: EditValueChanging first (may cancel or alter), then EditValueChanged.
        ''' fromCode: the display is rebuilt from the value (not done while the user types).</summary>
        Protected Function SetEditValue(ByVal value As Object, ByVal fromCode As Boolean) As Boolean
            If ValuesEqual(fEditValue, value) Then
                If fromCode Then RefreshDisplay()
                Return True
            End If
            Dim e As New ChangingEventArgs(value)
            OnEditValueChanging(e)
            If e.Cancel Then
                RefreshDisplay()
                Return False
            End If
            fEditValue = e.NewValue
            If fromCode OrElse Not Object.Equals(e.NewValue, value) Then RefreshDisplay()
            OnEditValueChanged()
            Return True
        End Function

        Protected Overridable Sub OnEditValueChanging(ByVal e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Shows the current EditValue in the inner control.</summary>
        Protected Overridable Sub RefreshDisplay()
            Invalidate()
        End Sub

        ''' <summary>Applies the Properties (appearance, read-only ...) to the inner control.</summary>
        Protected Overridable Sub OnPropertiesChanged()
            Dim ap = fProperties.Appearance
            If ap.Font IsNot Nothing AndAlso ap.Options.UseFont Then MyBase.Font = ap.Font
            If Not ap.ForeColor.IsEmpty AndAlso ap.Options.UseForeColor Then MyBase.ForeColor = ap.ForeColor
            If Not ap.BackColor.IsEmpty AndAlso ap.Options.UseBackColor Then BackColor = ap.BackColor
            RefreshDisplay()
        End Sub

        Private fBack As Color = Color.Empty

        ''' <summary>The editor's own colour; a text or list box is white unless told (never the parent's).</summary>
        Public Overrides Property BackColor As Color
            Get
                If Not fBack.IsEmpty Then Return fBack
                If TypeOf fInner Is TextBoxBase OrElse TypeOf fInner Is ComboBox Then Return SystemColors.Window
                Return MyBase.BackColor
            End Get
            Set(ByVal value As Color)
                fBack = value
                MyBase.BackColor = If(value.IsEmpty, Color.Empty, value)
                If fInner IsNot Nothing AndAlso Not value.IsEmpty Then fInner.BackColor = value
            End Set
        End Property

        Public Shadows Property TabStop As Boolean
            Get
                If fInner IsNot Nothing Then Return fInner.TabStop
                Return MyBase.TabStop
            End Get
            Set(ByVal value As Boolean)
                MyBase.TabStop = value
                If fInner IsNot Nothing Then fInner.TabStop = value
            End Set
        End Property

        ''' <summary>The control that takes the focus for this editor.</summary>
        Protected Overridable Function FocusTarget() As Control
            Return fInner
        End Function

        Public Shadows Function Focus() As Boolean
            Dim t = FocusTarget()
            If t IsNot Nothing Then
                If t.CanFocus Then Return t.Focus()
                Return False
            End If
            Return MyBase.Focus()
        End Function

        Public Shadows Sub [Select]()
            Dim t = FocusTarget()
            If t IsNot Nothing Then t.Select() Else MyBase.Select()
        End Sub

        Public Overrides ReadOnly Property Focused As Boolean
            Get
                Return MyBase.Focused OrElse (fInner IsNot Nothing AndAlso fInner.Focused)
            End Get
        End Property

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Dim t = FocusTarget()
            If t IsNot Nothing AndAlso t.CanFocus Then t.Focus()
        End Sub

        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub

        ''' <summary>The height the editor takes when Properties.AutoHeight is on (0: any height).</summary>
        Protected Overridable Function AutoHeightValue() As Integer
            If fProperties Is Nothing OrElse Not fProperties.AutoHeight Then Return 0
            If TypeOf fInner Is TextBox AndAlso Not DirectCast(fInner, TextBox).Multiline Then Return DirectCast(fInner, TextBox).PreferredHeight
            If TypeOf fInner Is ComboBox Then Return DirectCast(fInner, ComboBox).PreferredHeight
            Return 0
        End Function

        Protected Overrides Sub SetBoundsCore(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal specified As BoundsSpecified)
            Dim h = AutoHeightValue()
            If h > 0 Then height = h
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        ''' <summary>An editor's font is its own or its appearance's, never its parent's (a parent may ask the editor back).</summary>
        Private fOwnFont As Font
        Public Overrides Property Font() As Font
            Get
                If fOwnFont IsNot Nothing Then Return fOwnFont
                Dim ap = If(fProperties Is Nothing, Nothing, fProperties.Appearance)
                If ap IsNot Nothing AndAlso ap.Font IsNot Nothing AndAlso ap.Options.UseFont Then Return ap.Font
                Return Control.DefaultFont
            End Get
            Set(ByVal value As Font)
                fOwnFont = value
                MyBase.Font = value
            End Set
        End Property

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            Dim h = AutoHeightValue()
            If h > 0 AndAlso h <> Height Then Height = h
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso fProperties IsNot Nothing AndAlso fProperties.OwnerEdit Is Me Then fProperties.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A text box. Numeric masks make EditValue a Decimal (Nothing when empty), other
    ''' masks keep the text; DisplayFormat is shown while not focused; RegEx masks are checked on leaving.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Protected ReadOnly Box As TextBox
        Private fLastGood As String = ""

        Public Sub New()
            Box = CreateBox()
            Box.Dock = DockStyle.Fill
            Box.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Controls.Add(Box)
            InnerControl = Box
            AddHandler Box.TextChanged, AddressOf BoxTextChanged
            AddHandler Box.Enter, AddressOf BoxEnter
            AddHandler Box.Leave, AddressOf BoxLeave
            AddHandler Box.KeyPress, AddressOf BoxKeyPress
            OnPropertiesChanged()
        End Sub

        Protected Overridable Function CreateBox() As TextBox
            Return New TextBox
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                If Box Is Nothing Then Return MyBase.Text
                Return Box.Text
            End Get
            Set(ByVal value As String)
                If Box Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                value = If(value, "")
                If Box.Text <> value Then
                    Box.Text = value
                ElseIf fEditValue Is Nothing Then
                    SetEditValue(Properties.ParseEditText(value), False)
                End If
                fLastGood = Box.Text
                If Not Box.Focused Then RefreshDisplay()
            End Set
        End Property

        Private Sub BoxTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If fUpdating > 0 Then Return
            OnTextChanged(EventArgs.Empty)
            If Not SetEditValue(Properties.ParseEditText(Box.Text), False) Then RefreshDisplay()
        End Sub

        Private Sub BoxEnter(ByVal sender As Object, ByVal e As EventArgs)
            Dim t = Properties.GetEditText(fEditValue)
            If Box.Text <> t AndAlso Not Properties.DisplayFormat.IsEmpty Then
                fUpdating += 1
                Try
                    Box.Text = t
                Finally
                    fUpdating -= 1
                End Try
            End If
        End Sub

        Private Sub BoxLeave(ByVal sender As Object, ByVal e As EventArgs)
            ' A mask is checked here only when the box is left, and failing text is replaced by
            ' the last accepted one. A DevExpress mask refuses a key that would break it as the
            ' key is typed.
            If Not Properties.IsValidText(Box.Text) Then
                ' a text the mask does not take is not kept: back to the last accepted one
                Box.Text = fLastGood
            End If
            If Properties.Mask.IsNumeric AndAlso TypeOf fEditValue Is Decimal Then
                ' the mask holds as many decimals as its format shows
                Dim v = Properties.ParseEditText(Properties.GetEditText(fEditValue))
                If v IsNot Nothing AndAlso Not v.Equals(fEditValue) Then SetEditValue(v, False)
            End If
            fLastGood = Properties.GetEditText(fEditValue)
            ShowText(False)
        End Sub

        Private Sub BoxKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            ' Only single keys are filtered here, with no check of where they go or how often they
            ' occur. Digits, the culture's minus sign and its group separator always pass. The
            ' decimal separator passes unless the format looks integral: "d…", or two characters
            ' ending in 0 such as "n0". A DevExpress numeric mask instead reformats the text as
            ' the user types.
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Not Properties.Mask.IsNumeric Then Return
            Dim nf = CultureInfo.CurrentCulture.NumberFormat
            Dim f = Properties.Mask.NumericFormat()
            Dim integral = f.StartsWith("d", StringComparison.OrdinalIgnoreCase) OrElse f.EndsWith("0") AndAlso f.Length = 2
            Dim c = e.KeyChar.ToString()
            If Char.IsDigit(e.KeyChar) OrElse c = nf.NegativeSign OrElse c = nf.NumberGroupSeparator Then Return
            If c = nf.NumberDecimalSeparator AndAlso Not integral Then Return
            e.Handled = True
        End Sub

        Protected Overrides Sub RefreshDisplay()
            If Box Is Nothing Then Return
            ShowText(Box.Focused)
        End Sub

        ''' <summary>Puts the value's text in the box: the edit text while editing, else the display text.</summary>
        Private Sub ShowText(ByVal editing As Boolean)
            Dim t = If(editing, Properties.GetEditText(fEditValue), Properties.GetDisplayText(fEditValue))
            If Box.Text = t Then Return
            fUpdating += 1
            Try
                Box.Text = t
            Finally
                fUpdating -= 1
            End Try
            If Not editing Then fLastGood = Properties.GetEditText(fEditValue)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            If Box Is Nothing Then Return
            Dim p = Properties
            Box.PasswordChar = p.PasswordChar
            Box.ReadOnly = p.ReadOnly OrElse IsTextLocked()
            If p.MaxLength > 0 Then Box.MaxLength = p.MaxLength
            Box.CharacterCasing = p.CharacterCasing
            If p.Appearance.Options.UseTextOptions Then
                Box.TextAlign = p.Appearance.TextOptions.ToHorizontal()
            ElseIf p.Mask.IsNumeric Then
                Box.TextAlign = HorizontalAlignment.Right
            End If
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overridable Function IsTextLocked() As Boolean
            Return False
        End Function

        Public Shadows Sub [Select](ByVal start As Integer, ByVal length As Integer)
            Box.Select(Math.Min(start, Box.TextLength), Math.Max(0, Math.Min(length, Box.TextLength - Math.Min(start, Box.TextLength))))
        End Sub

        Public Sub ScrollToCaret()
            Box.ScrollToCaret()
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Box.Multiline = True
            Box.AcceptsReturn = True
            Box.ScrollBars = ScrollBars.Vertical
            Box.WordWrap = True
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 96)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Function AllowEnterMove() As Boolean
            Return False
        End Function

        Protected Overrides Sub OnPropertiesChanged()
            If Box IsNot Nothing Then
                Box.ScrollBars = Properties.ScrollBars
                Box.WordWrap = Properties.WordWrap
            End If
            MyBase.OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>A text box with buttons at its side; a click raises ButtonClick with the EditorButton.</summary>
    <DefaultEvent("ButtonClick")>
    Public Class ButtonEdit
        Inherits TextEdit

        Private fButtons As List(Of Button) ' made on first use: the base constructor already asks for it
        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Function IsTextLocked() As Boolean
            Return Properties.TextEditStyle <> TextEditStyles.Standard
        End Function

        ''' <summary>True for the buttons the editor draws itself (a combo arrow is the list's own).</summary>
        Protected Overridable Function ShowsButton(ByVal b As EditorButton) As Boolean
            Return b.Visible
        End Function

        Protected Overrides Sub OnPropertiesChanged()
            If Box Is Nothing Then Return
            If fButtons Is Nothing Then fButtons = New List(Of Button)
            For Each b In fButtons
                Controls.Remove(b) : b.Dispose()
            Next
            fButtons.Clear()
            For Each eb In Properties.Buttons
                If Not ShowsButton(eb) Then Continue For
                Dim b As New Button With {.Dock = If(eb.IsLeft, DockStyle.Left, DockStyle.Right), .TabStop = False, .Tag = eb, .Enabled = eb.Enabled, .FlatStyle = FlatStyle.System}
                If eb.Image IsNot Nothing Then
                    b.Image = eb.Image : b.Width = Math.Max(20, eb.Image.Width + 8)
                Else
                    b.Text = eb.DisplayText()
                    b.Width = If(eb.Width > 0, eb.Width, Math.Max(22, TextRenderer.MeasureText(b.Text, Font).Width + 10))
                End If
                AddHandler b.Click, Sub(s, e) PerformClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                fButtons.Add(b)
                Controls.Add(b)
            Next
            MyBase.OnPropertiesChanged()
        End Sub

        Public Overridable Sub PerformClick(ByVal button As EditorButton)
            If Not Enabled Then Return
            Dim e As New ButtonPressedEventArgs(button)
            OnButtonClick(e)
        End Sub

        Protected Overridable Sub OnButtonClick(ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    ''' <summary>A text box whose button drops down the PopupContainerControl named in Properties.PopupControl.</summary>
    Public Class PopupContainerEdit
        Inherits ButtonEdit

        Private fDrop As PopupDropDown
        Public Event Popup As EventHandler

        ''' <summary>The pop-up window. Mono's drop-down holds the keyboard while open and lets it go when Esc or
        ''' a click elsewhere dismisses it, not on Close: a pick closes it as a clicked item, which lets it go.</summary>
        Private Class PopupDropDown
            Inherits ToolStripDropDown

            Public Sub ClosePicked()
                OnItemClicked(New ToolStripItemClickedEventArgs(Items(0)))
                Close(ToolStripDropDownCloseReason.ItemClicked)
            End Sub
        End Class

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemPopupContainerEdit
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return fDrop IsNot Nothing AndAlso fDrop.Visible
            End Get
        End Property

        Protected Overrides Sub OnButtonClick(ByVal e As ButtonPressedEventArgs)
            MyBase.OnButtonClick(e)
            If IsPopupOpen Then ClosePopup() Else ShowPopup()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down)) Then
                e.Handled = True : ShowPopup()
            End If
        End Sub

        Public Sub ShowPopup()
            Dim pc = Properties.PopupControl
            If pc Is Nothing OrElse IsPopupOpen Then Return
            If fDrop Is Nothing Then
                If pc.Parent IsNot Nothing Then pc.Parent.Controls.Remove(pc)
                pc.Location = Point.Empty
                pc.Visible = True
                Dim host As New ToolStripControlHost(pc) With {.AutoSize = False, .Margin = Padding.Empty, .Padding = Padding.Empty, .Size = pc.Size}
                ' its own BindingContext, as the popup form has: a grid in the panel binds only with one
                fDrop = New PopupDropDown With {.AutoClose = True, .Padding = Padding.Empty, .BindingContext = New BindingContext}
                fDrop.Items.Add(host)
                AddHandler fDrop.Closed, Sub() If pc.ContainsFocus Then Focus()
            End If
            pc.Visible = True
            ' In this stub Popup is raised before the drop-down is shown, and nothing lets a
            ' handler cancel the opening. DevExpress raises a cancellable QueryPopUp first and
            ' raises Popup once the window is open.
            RaiseEvent Popup(Me, EventArgs.Empty)
            fDrop.Show(Me, New Point(0, Height))
            ' FocusPopupControl (on by default): the panel's first control in tab order takes the focus
            Dim first = pc.GetNextControl(Nothing, True)
            Do While first IsNot Nothing AndAlso Not first.CanSelect : first = pc.GetNextControl(first, True) : Loop
            If first IsNot Nothing Then first.Focus()
        End Sub

        Public Sub ClosePopup()
            If fDrop IsNot Nothing AndAlso fDrop.Visible Then fDrop.ClosePicked()
        End Sub
    End Class

    ''' <summary>The panel a PopupContainerEdit drops down; hidden on its form until then.</summary>
    Public Class PopupContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Private fInit As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = Math.Max(0, fInit - 1)
            If Not TypeOf Parent Is ToolStripDropDown Then Visible = False
        End Sub
    End Class

End Namespace
