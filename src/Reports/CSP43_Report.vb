Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSP43_Report.rpt (opened by CSP43). Parameters: TRANS_NO.
''' </summary>
Public Class CSP43_Report
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' If the embedded report file is renamed without updating this string, the engine
            ' cannot find the layout when it loads.
            Return "CSP43_Report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_TRANS_NO() As IParameterField
        Get
            ' TRANS_NO is read as the first parameter field by position, not looked up by its
            ' name.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
