Imports System.IO
Imports System.Reflection
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test against the test database, loaded afresh from the schema file with one employee,
''' on Form1 as the program builds it, and answers the message boxes the form opens.
''' </summary>
Public MustInherit Class Harness
    Implements IDisposable

    Const TestDatabase As String = "Host=localhost;Database=hrm_test;Username=hrm;Password=hrm"
    Protected form As hrm.Form1
    ' What each message box said, in order, and the buttons to press, the first when none is left.
    Protected ReadOnly messages As New List(Of String)
    Protected ReadOnly replies As New Queue(Of DialogResult)
    ReadOnly answering As New Timer With {.Interval = 50}
    ' The photo that the file dialog picks, alone in its folder, and how long the dialog has been open.
    Protected ReadOnly photo As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "hrm-photo")).FullName, "photo.png")
    Dim dialogTicks As Integer

    Protected Sub New()
        hrm.My.MySettings.Default("ConnectionString") = TestDatabase
        Dim schema = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
        Execute("DROP SCHEMA public CASCADE; CREATE SCHEMA public; " & schema)
        Execute("INSERT INTO PERSONAL_DETAIL VALUES ('JOCO', 'JOHN', 'JACK', 'MAIN STREET', 'MAIN STREET', 30, 1234567, 9876543210, '1980-01-02', '2011-03-21', 'COMPUTER', 'MANAGER', 5000)")
        Execute("INSERT INTO IMGTABLE VALUES ('JOCO', 'JOHN', @img)", File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IMAGE", "CLICK.JPG")))
        Dim textField = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        AddHandler answering.Tick,
            Sub()
                ' The dialog reads the folder on a thread of its own: it is answered once that is done.
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().DeclaringType Is GetType(CommonDialog) AndAlso f.Visible).ToList()
                    dialogTicks += 1
                    If dialogTicks = 20 Then
                        Dim open = dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open")
                        dialog.BeginInvoke(New Action(AddressOf open.PerformClick))
                        dialogTicks = 0
                    End If
                Next
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().DeclaringType Is GetType(MessageBox) AndAlso f.Visible).ToList()
                    messages.Add(CStr(textField.GetValue(box)))
                    Dim buttons = box.Controls.OfType(Of Button)()
                    If replies.Count > 0 Then buttons = buttons.Where(Function(b) b.DialogResult = replies.Peek())
                    If replies.Count > 0 Then replies.Dequeue()
                    box.BeginInvoke(New Action(AddressOf buttons.First().PerformClick))
                Next
            End Sub
        answering.Start()
        Using image As New Bitmap(2, 2)
            image.Save(photo, Imaging.ImageFormat.Png)
        End Using
        Reload()
    End Sub

    ''' <summary>
    ''' Starts Form1 again, so that its lists are filled from what the test stored.
    ''' </summary>
    Protected Sub Reload()
        form?.Dispose()
        form = hrm.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        answering.Dispose()
    End Sub

    ''' <summary>
    ''' Logs in with the seeded login, then opens each tab page in turn, as a user clicks through.
    ''' </summary>
    Protected Sub Open(ByVal ParamArray pages() As TabPage)
        If form.GroupBox10.Visible Then
            form.TextBox1.Text = "admin"
            form.TextBox2.Text = "admin"
            form.Button8.PerformClick()
        End If
        For Each page In pages
            CType(page.Parent, TabControl).SelectedTab = page
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a control that has no PerformClick, such as a picture box; a file dialog that this
    ''' opens is answered with file, or else photo, as a user types its path.
    ''' </summary>
    Protected Sub Click(ByVal control As Control, Optional ByVal file As String = Nothing)
        form.OpenFileDialog1.FileName = If(file, photo)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Whether the control's field check lets the focus leave it, as when a user tabs away.
    ''' </summary>
    Protected Function Leaves(ByVal control As Control) As Boolean
        Dim e As New System.ComponentModel.CancelEventArgs
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
        Return Not e.Cancel
    End Function

    Protected Sub Execute(ByVal sql As String, Optional ByVal img As Byte() = Nothing)
        Using connection As New NpgsqlConnection(TestDatabase), command As New NpgsqlCommand(sql, connection)
            connection.Open()
            If img IsNot Nothing Then command.Parameters.AddWithValue("img", img)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Using connection As New NpgsqlConnection(TestDatabase), adapter As New NpgsqlDataAdapter(sql, connection)
            For i = 0 To values.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("p" & i, values(i))
            Next
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Protected Function Count(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return CInt(Query(sql, values).Rows(0)(0))
    End Function

End Class
