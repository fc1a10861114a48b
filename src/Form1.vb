' Holds the form's shared state (two connection helper objects, a dataset, a logo path, counters
' and flags) and, on disposal, releases the designer component container before the base form.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Dim CMD As New dbconnection
    Dim acc As New accessconnection
    Dim ds As New DataSet
    ''' <summary>
    ''' Built from the run folder, so the image must sit in an IMAGE subfolder beside the
    ''' executable.
    ''' </summary>
    Dim path As String = Application.StartupPath + "\IMAGE\hrm_logo1.JPG"
    Dim ROWNO As Integer = 0
    Public idNumber As Integer = 0
    Dim newId As String = ""
    Dim idPrefix As String = ""
    Dim ADNEW As Boolean = False
    Dim photoPicked As Boolean = False
    Dim action As String = ""
    Dim max As Integer = 100

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The component container can be Nothing, so it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
