Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR55A.rpt (opened by CSP55A). Parameters: YEAR, MONTH.
''' </summary>
Public Class CSR55A
    Inherits ReportClass

    ''' <summary>
    ''' The base class loads the embedded definition under this name, and the setter ignores
    ''' whatever is assigned.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR55A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            ' This property depends on the report's order of parameters, not their names. Slot 0
            ' holds the first one.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            ' Slot 1 is the second of the two fields. A parameter added before it in the report
            ' would move MONTH away from this index.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
