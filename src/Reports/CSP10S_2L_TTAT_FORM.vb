Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSP10S_2L_TTAT_FORM.rpt (opened by CSP10S). Parameters: INVS_NO.
''' </summary>
Public Class CSP10S_2L_TTAT_FORM
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The report engine looks up the embedded layout by this name, and the setter discards
            ' any new value.
            Return "CSP10S_2L_TTAT_FORM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_INVS_NO() As IParameterField
        Get
            ' INVS_NO is taken to be the first parameter field, so a different parameter order
            ' returns a different field.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
