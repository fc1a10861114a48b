' Stand-in for the Crystal Reports viewer: shows as plain text the report it is handed and its parameter values.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Label

        Private source As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report As ReportClass = TryCast(value, ReportClass)
                If report Is Nothing Then
                    Text = ""
                    Return
                End If
                ' Unlike Crystal's viewer, which renders the report, this lists only its resource
                ' name and parameter values.
                Dim lines As New System.Text.StringBuilder(report.ResourceName)
                For Each field In report.DataDefinition.ParameterFields
                    lines.AppendLine().Append(field.CurrentValue)
                Next
                Text = lines.ToString()
            End Set
        End Property
    End Class

End Namespace
