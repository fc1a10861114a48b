Option Strict On
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Strongly typed wrapper for the attendance_rpt.rpt layout. Form1 sets parameter 0, the month,
''' from ComboBox10 and parameter 1, the employee id, from ComboBox11.
''' </summary>
Public Class attendance_rpt
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "attendance_rpt.rpt"
        End Get
        Set
        End Set
    End Property
End Class
