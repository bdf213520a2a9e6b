' Stand-in for CrystalDecisions.Shared (Crystal Reports): logon, parameter and print-option
' types that the program's reports and viewers hand to one another. Plain holders of values.
Imports System.Collections.Generic

Namespace CrystalDecisions.Shared

    Public Enum ConnectionInfoType
        SQL = 1
    End Enum

    ' Numbers follow the printer paper numbers, as ReportViewerMini.ForcePaperSize casts them.
    Public Enum PaperSize
        DefaultPaperSize = 0
        PaperA4 = 9
        PaperFanfoldUS = 39
    End Enum

    Public Enum PaperSource
        Auto = 7
        Tractor = 8
    End Enum

    ''' <summary>Server, catalog and account a report's tables log on with.</summary>
    Public Class ConnectionInfo
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
        Public Property AllowCustomConnection As Boolean
        Public Property Type As ConnectionInfoType = ConnectionInfoType.SQL
    End Class

    Public Class TableLogOnInfo
        Public Property TableName As String = ""
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Class ParameterDiscreteValue
        Public Property Value As Object
        Public ReadOnly Property Text As String
            Get
                If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
                If TypeOf Value Is Date Then Return CDate(Value).ToString("dd/MM/yyyy")
                Return Value.ToString()
            End Get
        End Property
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterDiscreteValue)
        Public Overloads Sub AddValue(ByVal value As Object)
            Dim v As New ParameterDiscreteValue
            v.Value = value
            Add(v)
        End Sub
        ''' <summary>The values joined for showing, e.g. "2024" or "A, B".</summary>
        Public ReadOnly Property Text As String
            Get
                Dim parts As New List(Of String)
                For Each v As ParameterDiscreteValue In Me
                    parts.Add(v.Text)
                Next
                Return String.Join(", ", parts.ToArray())
            End Get
        End Property
    End Class

    ''' <summary>What the typed report classes' Parameter_X properties return.</summary>
    Public Interface IParameterField
    End Interface

    ''' <summary>A parameter name with the values a caller gives it.</summary>
    Public Class ParameterField
        Public Property ParameterFieldName As String = ""
        Public Property CurrentValues As New ParameterValues
    End Class

    Public Class ParameterFields
        Inherits List(Of ParameterField)
        ''' <summary>Parameter names match case-insensitively; a stored-procedure parameter "@X" is also "X".</summary>
        Public Shared Function SameName(ByVal a As String, ByVal b As String) As Boolean
            Return String.Equals(If(a, "").TrimStart("@"c), If(b, "").TrimStart("@"c), StringComparison.OrdinalIgnoreCase)
        End Function
        ''' <summary>The field of that name (case-insensitive), or Nothing.</summary>
        Public Overloads Function Find(ByVal fieldName As String) As ParameterField
            For Each f As ParameterField In Me
                If SameName(f.ParameterFieldName, fieldName) Then Return f
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>Named in the report classes' toolbox attributes only.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>Handed to ICachedReport.GetCustomizedCacheKey; the program's wrappers do not read it.</summary>
    Public Class RequestContext
    End Class

End Namespace
