Imports System.IO

''' <summary>
''' Reads the program's settings file (CFG_MULTISERVER.INI): [SECTION] headers and KEY=VALUE lines.
''' Section and key names are compared without regard to case; ';' starts a comment line.
''' </summary>
Public Class IniFile
    Private ReadOnly FilePath As String

    Public Sub New(ByVal path As String)
        FilePath = path
    End Sub

    Public Function IsCFGFileExit() As Boolean
        Return File.Exists(FilePath)
    End Function

    ''' <summary>The value of KEY in [SECTION], or DefaultValue when either is missing.</summary>
    Public Function GetString(ByVal Section As String, ByVal Key As String, ByVal DefaultValue As String) As String
        If Not IsCFGFileExit() Then Return DefaultValue
        Dim InSection As Boolean = False
        For Each RawLine As String In File.ReadAllLines(FilePath)
            Dim Line As String = RawLine.Trim()
            If Line = "" OrElse Line.StartsWith(";") Then Continue For
            If Line.StartsWith("[") AndAlso Line.EndsWith("]") Then
                InSection = String.Compare(Line.Substring(1, Line.Length - 2).Trim(), Section, True) = 0
            ElseIf InSection AndAlso Line.Contains("=") Then
                Dim Pos As Integer = Line.IndexOf("="c)
                If String.Compare(Line.Substring(0, Pos).Trim(), Key, True) = 0 Then
                    Return Line.Substring(Pos + 1).Trim()
                End If
            End If
        Next
        Return DefaultValue
    End Function
End Class
