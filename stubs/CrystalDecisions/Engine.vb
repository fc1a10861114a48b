' Stand-in for the Crystal Reports engine: a report keeps its parameter values; no .rpt layout is read or drawn.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly ParameterFields As New List(Of IParameterField)
    End Class

    Public Class ReportDocument
        Inherits Component

        Public ReadOnly ReportDefinition As New ReportDefinition
        Public ReadOnly DataDefinition As New DataDefinition

        ''' <summary>Sets the value of the parameter at that position, adding fields up to it.</summary>
        Public Sub SetParameterValue(ByVal index As Integer, ByVal value As Object)
            While DataDefinition.ParameterFields.Count <= index
                DataDefinition.ParameterFields.Add(New ParameterField)
            End While
            DataDefinition.ParameterFields(index).CurrentValue = value
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property FullResourceName As String
        Public Overridable Property NewGenerator As Boolean
    End Class

End Namespace
