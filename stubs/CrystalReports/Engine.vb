' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports): no .rpt layout is read and
' no renderer is rebuilt. A report holds what the program gives it (its name, the logon of its
' tables, its parameter values, its print options) and makes of that one plain page, which the
' viewer shows and PrintToPrinter prints.
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Drawing

Imports System.Reflection
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private _resourceName As String = ""
        Private _fullResourceName As String = ""
        Private _newGenerator As Boolean
        Private _database As Database
        Private _dataDefinition As DataDefinition
        Private ReadOnly _reportDefinition As New ReportDefinition
        Private ReadOnly _printOptions As New PrintOptions

        Public Overridable Property ResourceName As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property

        Public Overridable Property FullResourceName As String
            Get
                Return _fullResourceName
            End Get
            Set(ByVal value As String)
                _fullResourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator As Boolean
            Get
                Return _newGenerator
            End Get
            Set(ByVal value As Boolean)
                _newGenerator = value
            End Set
        End Property

        ''' <summary>The report's name: its resource name without ".rpt", else its class name.</summary>
        Public ReadOnly Property Name As String
            Get
                Dim res As String = ResourceName
                If String.IsNullOrEmpty(res) Then res = FullResourceName
                If String.IsNullOrEmpty(res) Then Return Me.GetType().Name
                If res.EndsWith(".rpt", StringComparison.OrdinalIgnoreCase) Then res = res.Substring(0, res.Length - 4)
                If res.Contains(".") Then res = res.Substring(res.LastIndexOf("."c) + 1)
                Return res
            End Get
        End Property

        ''' <summary>One table, named after the report, stands for the tables of the missing layout.</summary>
        Public ReadOnly Property Database As Database
            Get
                If _database Is Nothing Then _database = New Database(Name)
                Return _database
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                If _dataDefinition Is Nothing Then _dataDefinition = New DataDefinition(Me)
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>Opens (and closes) a connection with each table's logon; a failing logon throws.</summary>
        Public Sub VerifyDatabase()
            ' Unlike Crystal Reports, which checks the report's tables against the database, this
            ' stub only opens a connection with each table's logon, and it skips a table with no
            ' server name without any check.
            For Each t As Table In Database.Tables
                Dim ci As ConnectionInfo = t.LogOnInfo.ConnectionInfo
                If String.IsNullOrEmpty(ci.ServerName) Then Continue For
                Dim b As New SqlConnectionStringBuilder()
                b.DataSource = ci.ServerName
                b.InitialCatalog = ci.DatabaseName
                b.UserID = ci.UserID
                b.Password = ci.Password
                b.ConnectTimeout = 15
                Using cn As New SqlConnection(b.ConnectionString)
                    cn.Open()
                End Using
            Next
        End Sub

        ''' <summary>The report's page as lines: name, logon of each table, each parameter with its value.
        ''' Values in <paramref name="given"/> (a viewer's ParameterFieldInfo) stand before the report's own.</summary>
        Public Function PageLines(ByVal given As ParameterFields) As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Report    : " & Name & If(String.IsNullOrEmpty(ResourceName), "", "  (" & ResourceName & ")"))
            For Each t As Table In Database.Tables
                Dim ci As ConnectionInfo = t.LogOnInfo.ConnectionInfo
                lines.Add("Table     : " & t.Name & If(t.Location <> t.Name, "  (" & t.Location & ")", ""))
                lines.Add("Server    : " & ci.ServerName)
                lines.Add("Catalog   : " & ci.DatabaseName)
                lines.Add("User      : " & ci.UserID)
            Next
            If PrintOptions.PrinterName <> "" Then lines.Add("Printer   : " & PrintOptions.PrinterName)
            If PrintOptions.PaperSize <> PaperSize.DefaultPaperSize Then lines.Add("Paper     : " & PrintOptions.PaperSize.ToString())
            lines.Add("")
            lines.Add("Parameters:")
            Dim names As New List(Of String)
            For Each f As ParameterFieldDefinition In DataDefinition.ParameterFields
                names.Add(f.Name)
            Next
            If given IsNot Nothing Then
                For Each g As ParameterField In given
                    If Not names.Exists(Function(n) ParameterFields.SameName(n, g.ParameterFieldName)) Then names.Add(g.ParameterFieldName)
                Next
            End If
            If names.Count = 0 Then lines.Add("  (none)")
            For Each n As String In names
                Dim text As String = Nothing
                If given IsNot Nothing AndAlso given.Find(n) IsNot Nothing AndAlso given.Find(n).CurrentValues.Count > 0 Then
                    text = given.Find(n).CurrentValues.Text
                Else
                    Dim d As ParameterFieldDefinition = DataDefinition.ParameterFields.Find(n)
                    If d IsNot Nothing AndAlso d.CurrentValues.Count > 0 Then text = d.CurrentValues.Text
                End If
                lines.Add("  " & n.PadRight(16) & " = " & If(text, "(no value)"))
            Next
            Return lines
        End Function

        ''' <summary>Prints the report's page on PrintOptions.PrinterName (or the default printer); a printer failure is shown in a message box.</summary>
        Public Overridable Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            ' startPageN and endPageN are ignored here and every page of the text is printed,
            ' whereas Crystal Reports prints only the requested page range.
            Dim doc As System.Drawing.Printing.PrintDocument = ReportPage.MakeDocument(Name, PageLines(Nothing))
            If PrintOptions.PrinterName <> "" Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
            doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
            doc.PrinterSettings.Collate = collated
            ReportPage.Print(doc)
            doc.Dispose()
        End Sub

        ''' <summary>Lets go of the logon and values the report holds.</summary>
        Public Overridable Sub Close()
            _database = Nothing
            _dataDefinition = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Base of the program's typed report classes.</summary>
    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class Database
        Private ReadOnly _tables As New Tables
        Friend Sub New(ByVal tableName As String)
            _tables.Add(New Table(tableName))
        End Sub
        Public ReadOnly Property Tables As Tables
            Get
                Return _tables
            End Get
        End Property
    End Class

    Public Class Tables
        Inherits List(Of Table)
    End Class

    Public Class Table
        Private _logOnInfo As New TableLogOnInfo
        Friend Sub New(ByVal tableName As String)
            Name = tableName
            Location = tableName
            _logOnInfo.TableName = tableName
        End Sub
        Public ReadOnly Property Name As String
        Public Property Location As String
        Public ReadOnly Property LogOnInfo As TableLogOnInfo
            Get
                Return _logOnInfo
            End Get
        End Property
        Public Sub ApplyLogOnInfo(ByVal logOnInfo As TableLogOnInfo)
            _logOnInfo = logOnInfo
            If String.IsNullOrEmpty(_logOnInfo.TableName) Then _logOnInfo.TableName = Name
        End Sub
    End Class

    Public Class PrintOptions
        Public Property PaperSize As PaperSize = PaperSize.DefaultPaperSize
        Public Property PaperSource As PaperSource = PaperSource.Auto
        Public Property PrinterName As String = ""
    End Class

    Public Class DataDefinition
        Private ReadOnly _fields As New ParameterFieldDefinitions
        ''' <summary>The parameter list comes from the typed class: its Parameter_X properties, in the
        ''' order they are declared, name the fields 0, 1, 2 ... as the layout would.</summary>
        Friend Sub New(ByVal report As ReportDocument)
            Dim props As New List(Of PropertyInfo)
            For Each p As PropertyInfo In report.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If p.Name.StartsWith("Parameter_", StringComparison.Ordinal) AndAlso GetType(IParameterField).IsAssignableFrom(p.PropertyType) Then props.Add(p)
            Next
            props.Sort(Function(a, b) a.MetadataToken.CompareTo(b.MetadataToken))
            For Each p As PropertyInfo In props
                _fields.Add(New ParameterFieldDefinition(p.Name.Substring("Parameter_".Length)))
            Next
        End Sub
        Public ReadOnly Property ParameterFields As ParameterFieldDefinitions
            Get
                Return _fields
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinitions
        Inherits List(Of ParameterFieldDefinition)
        Public Overloads Function Find(ByVal fieldName As String) As ParameterFieldDefinition
            For Each f As ParameterFieldDefinition In Me
                If ParameterFields.SameName(f.Name, fieldName) Then Return f
            Next
            Return Nothing
        End Function
        ''' <summary>The field of that name; a name the report did not list is added, as callers name it.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As ParameterFieldDefinition
            Get
                Dim f As ParameterFieldDefinition = Find(fieldName)
                If f Is Nothing Then
                    f = New ParameterFieldDefinition(fieldName)
                    Add(f)
                End If
                Return f
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField
        Private _values As New ParameterValues
        Friend Sub New(ByVal fieldName As String)
            Name = fieldName
        End Sub
        Public ReadOnly Property Name As String
        Public Property CurrentValues As ParameterValues
            Get
                Return _values
            End Get
            Set(ByVal value As ParameterValues)
                _values = If(value, New ParameterValues)
            End Set
        End Property
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections
        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    ''' <summary>With no layout to read, a section exists once a typed class asks for its index.</summary>
    Public Class Sections
        Inherits List(Of Section)
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While Count <= index
                    Add(New Section)
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class

    ''' <summary>Draws a report's page lines, page after page, for printing and preview.</summary>
    Public NotInheritable Class ReportPage
        Private Sub New()
        End Sub
        Public Shared Function MakeDocument(ByVal title As String, ByVal lines As List(Of String)) As System.Drawing.Printing.PrintDocument
            Dim doc As New System.Drawing.Printing.PrintDocument
            doc.DocumentName = title
            Dim nextLine As Integer = 0
            AddHandler doc.BeginPrint, Sub(s, e) nextLine = 0
            AddHandler doc.PrintPage,
                Sub(s As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                    Using f As New Font(FontFamily.GenericMonospace, 10.0F)
                        Dim y As Single = e.MarginBounds.Top
                        Dim h As Single = f.GetHeight(e.Graphics)
                        While nextLine < lines.Count AndAlso y + h <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lines(nextLine), f, Brushes.Black, e.MarginBounds.Left, y)
                            y += h
                            nextLine += 1
                        End While
                    End Using
                    e.HasMorePages = nextLine < lines.Count
                End Sub
            Return doc
        End Function
        ''' <summary>Prints doc; when the printer fails, says so in a message box and goes on.</summary>
        Public Shared Sub Print(ByVal doc As System.Drawing.Printing.PrintDocument)
            Try
                doc.Print()
            Catch ex As System.Drawing.Printing.InvalidPrinterException
                System.Windows.Forms.MessageBox.Show(ex.Message, "Crystal Reports", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            End Try
        End Sub
    End Class

End Namespace
