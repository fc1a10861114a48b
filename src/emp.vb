Option Strict On
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Strongly typed wrapper for the emp.rpt layout, the employee report. Form1 sets its single
''' parameter, the employee id, from ComboBox6.
''' </summary>
Public Class emp
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "emp.rpt"
        End Get
        Set
        End Set
    End Property
End Class
