' Stand-in for DevExpress.Utils (AppearanceObject, AppearanceOptions, TextOptions, FormatInfo,
' FormatType, HorzAlignment, DefaultBoolean): plain holders of the
' designer's look settings, and FormatInfo which really formats display values.
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.Utils

    ''' <summary>
    ''' AppearanceObject raises Changed from its Font, ForeColor and BackColor setters and from
    ''' Assign, and each of those setters also sets the matching Use flag in Options. FormatInfo
    ''' picks a conversion by FormatType and wraps a FormatString without braces in a "{0:...}"
    ''' placeholder. On a format, cast or overflow error it returns the value's current-culture
    ''' text.
    ''' </summary>
    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    ''' <summary>
    ''' DevExpress also defines False = 1; this stub has no False member, so only True and Default
    ''' can be named.
    ''' </summary>
    Public Enum DefaultBoolean
        [True] = 0
        [Default] = 2
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default

        ''' <summary>The WinForms alignment for HAlignment (Default counts as Near unless told).</summary>
        Public Function ToHorizontal(Optional ByVal dflt As HorizontalAlignment = HorizontalAlignment.Left) As HorizontalAlignment
            Select Case HAlignment
                Case HorzAlignment.Near : Return HorizontalAlignment.Left
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
            End Select
            Return dflt
        End Function

        Public Function ToContent(Optional ByVal dflt As ContentAlignment = ContentAlignment.MiddleLeft) As ContentAlignment
            Select Case HAlignment
                Case HorzAlignment.Near : Return ContentAlignment.MiddleLeft
                Case HorzAlignment.Center : Return ContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return ContentAlignment.MiddleRight
            End Select
            Return dflt
        End Function
    End Class

    ''' <summary>Font/colours/alignment of a part of a control. Changed is raised when a setting changes.</summary>
    Public Class AppearanceObject
        Private fFont As Font
        Private fFore As Color = Color.Empty
        Private fBack As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property ImageAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property Image As Image
        Public Event Changed As EventHandler

        Public Property Font As Font
            Get
                Return fFont
            End Get
            Set(ByVal value As Font)
                fFont = value : Options.UseFont = value IsNot Nothing : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return fFore
            End Get
            Set(ByVal value As Color)
                fFore = value : Options.UseForeColor = Not value.IsEmpty : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return fBack
            End Get
            Set(ByVal value As Color)
                fBack = value : Options.UseBackColor = Not value.IsEmpty : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Copies the settings that are in use onto a WinForms control.</summary>
        Public Sub ApplyTo(ByVal c As Control)
            If c Is Nothing Then Return
            If fFont IsNot Nothing Then c.Font = fFont
            If Not fFore.IsEmpty Then c.ForeColor = fFore
            If Not fBack.IsEmpty Then c.BackColor = fBack
        End Sub

        ''' <summary>
        ''' Only font, fore and back colour, the UseFont, UseForeColor, UseBackColor and
        ''' UseTextOptions flags and the text alignment are copied; BackColor2, BorderColor, Image,
        ''' ImageAlign and UseBorderColor keep their old values, unlike DevExpress, whose Assign
        ''' copies every appearance setting.
        ''' </summary>
        Public Sub Assign(ByVal source As AppearanceObject)
            If source Is Nothing Then Return
            fFont = source.fFont : fFore = source.fFore : fBack = source.fBack
            Options.UseFont = source.Options.UseFont : Options.UseForeColor = source.Options.UseForeColor
            Options.UseBackColor = source.Options.UseBackColor : Options.UseTextOptions = source.Options.UseTextOptions
            TextOptions.HAlignment = source.TextOptions.HAlignment
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Format used to show a value (FormatString applied by FormatType).</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString)
            End Get
        End Property

        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            ' a text is shown as it is: formats apply to numbers and dates
            If TypeOf value Is String OrElse String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value, CultureInfo.CurrentCulture)
            Try
                Select Case FormatType
                    Case FormatType.Numeric
                        Return ApplyFormat(Convert.ToDecimal(value))
                    Case FormatType.DateTime
                        Dim dt As DateTime
                        If TypeOf value Is DateTime Then
                            dt = CDate(value)
                        ElseIf Not DateTime.TryParse(Convert.ToString(value), dt) Then
                            Return Convert.ToString(value)
                        End If
                        Return ApplyFormat(dt)
                    Case FormatType.Custom
                        Return ApplyFormat(value)
                End Select
            Catch ex As FormatException
            Catch ex As InvalidCastException
            Catch ex As OverflowException
            End Try
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Private Function ApplyFormat(ByVal v As Object) As String
            If FormatString.Contains("{") Then Return String.Format(If(Format, CultureInfo.CurrentCulture), FormatString, v)
            Return String.Format(If(Format, CultureInfo.CurrentCulture), "{0:" & FormatString & "}", v)
        End Function

        Public Sub Assign(ByVal source As FormatInfo)
            If source Is Nothing Then Return
            FormatType = source.FormatType : FormatString = source.FormatString : Format = source.Format
        End Sub
    End Class

End Namespace
