Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSP10D_1L_FORM_MULTIITEM.rpt (opened by CSP10D). Parameters: InvNo.
''' </summary>
Public Class CSP10D_1L_FORM_MULTIITEM
    Inherits ReportClass

    ''' <summary>
    ''' The report engine finds the embedded layout through this property, and writes to it have no
    ''' effect.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSP10D_1L_FORM_MULTIITEM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_InvNo() As IParameterField
        Get
            ' Position 0 is assumed to hold InvNo, because the field is not looked up by its name.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
