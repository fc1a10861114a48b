Option Strict On
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Strongly typed wrapper for the appraisalReport1.rpt layout. Form1 sets its single parameter,
''' the employee id, from ComboBox12.
''' </summary>
Public Class appraisalReport1
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "appraisalReport1.rpt"
        End Get
        Set
        End Set
    End Property
End Class
