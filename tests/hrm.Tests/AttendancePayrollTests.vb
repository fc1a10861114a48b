''' <summary>
''' Tests the attendance pages and the payroll and payslip pages, each on the seeded employee JOCO
''' in a freshly loaded database. Data reach the form either through its controls or through rows
''' inserted directly, followed by Reload where a list must include them. Results are read back from
''' the tables with Query and from the message boxes the harness records. PickForAttendance is the
''' shared start of the tests that add attendance.
''' </summary>
Public Class AttendancePayrollTests
    Inherits Harness

    Private Sub PickForAttendance()
        Open(form.TabPage2, form.TabPage8)
        form.ListBox2.SelectedItem = "JOCO"
    End Sub

    <Fact>
    Public Sub AddAttendanceStoresTheDayAndItsMonth()
        PickForAttendance()
        Assert.Equal("JOHN", form.t8name.Text)
        form.RadioButton1.Checked = True
        form.TextBox6.Text = "3"
        form.Button5.PerformClick()
        Dim row = Query("SELECT * FROM EMP_ATTENDANC WHERE EMPID = 'JOCO'").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(form.DateTimePicker5.Value.Date, row("DAT"))
        Assert.Equal("P", row("ATTENDANC"))
        Assert.Equal(3D, row("OVERTIME"))
        Assert.Equal("may", row("MONTH"))
        Assert.Contains("JOCO", form.ListBox3.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ARepeatedDayIsFlaggedAndNotStoredTwice()
        ' The row uses 2011-05-12, the day the attendance picker is expected to hold. So picking
        ' JOCO must show the repeat warning and disable adding.
        Execute("INSERT INTO EMP_ATTENDANC (EMPID, NAME, DAT, ATTENDANC, OVERTIME) VALUES ('JOCO', 'JOHN', '2011-05-12', 'P', 2)")
        PickForAttendance()
        Assert.True(form.Label32.Visible)
        Assert.False(form.Button5.Enabled)
        Assert.True(form.RadioButton1.Checked)
        ' Re-enabling the button forces a second insert. PostgreSQL's duplicate key error must
        ' reach a message box, and the table must keep one row.
        form.Button5.Enabled = True
        form.Button5.PerformClick()
        Assert.Contains("duplicate key", messages.Last())
        Assert.Equal(1, Count("SELECT count(*) FROM EMP_ATTENDANC"))
    End Sub

    <Fact>
    Public Sub AnAbsentMarkForcesOvertimeToZero()
        PickForAttendance()
        form.RadioButton1.Checked = True
        form.TextBox6.Text = "4"
        ' Switching to absent must override the overtime already typed.
        form.RadioButton2.Checked = True
        Assert.Equal("0", form.TextBox6.Text)
        Assert.False(form.TextBox6.Enabled)
        Assert.Equal("A", form.status.Text)
    End Sub

    <Fact>
    Public Sub ViewAttendanceCountsTheMonth()
        ' May holds two P marks and one A, and October one A. So the present and absent counters
        ' must show 2 and 1 for may, and 0 and 1 for oct.
        Execute("INSERT INTO EMP_ATTENDANC (EMPID, NAME, DAT, ATTENDANC, OVERTIME) VALUES ('JOCO', 'JOHN', '2011-05-12', 'P', 2), ('JOCO', 'JOHN', '2011-05-13', 'A', 0), ('JOCO', 'JOHN', '2011-05-14', 'P', 1), ('JOCO', 'JOHN', '2011-10-03', 'A', 0)")
        Reload()
        Open(form.TabPage2, form.TabPage9)
        form.ListBox3.SelectedItem = "JOCO"
        Assert.Equal("JOHN", form.T9NAME.Text)
        Assert.Equal("2", form.T9ovt.Text)
        form.T9MONTH.SelectedItem = "may"
        Assert.Equal("2", form.Label44.Text)
        Assert.Equal("1", form.Label88.Text)
        form.T9MONTH.SelectedItem = "oct"
        Assert.Equal("0", form.Label44.Text)
        Assert.Equal("1", form.Label88.Text)
    End Sub

    <Fact>
    Public Sub PayComputesTheFiguresAndStoresThem()
        Open(form.TabPage3, form.TabPage7)
        form.ComboBox7.SelectedItem = "Jan"
        form.ListBox5.SelectedItem = "JOCO"
        ' From the seeded basic of 5000 and the typed PF of 300, the form is expected to show DA
        ' 500, gross 5000 + 500 = 5500 and net 5500 - 300 = 5200.
        form.TextBox5.Text = "300"
        Assert.Equal({"JOHN", "COMPUTER", "MANAGER", "5000", "500", "5500", "5200"},
                     {form.TextBox3.Text, form.TextBox9.Text, form.TextBox8.Text, form.TextBox4.Text, form.TextBox11.Text, form.TextBox7.Text, form.TextBox10.Text})
        form.Button17.PerformClick()
        Dim row = Query("SELECT * FROM EMP_SAL WHERE EMPID = 'JOCO'").Rows.Cast(Of DataRow)().Single()
        Assert.Equal({5000D, 500D, 300D}, {row("BASIC"), row("DA"), row("PF")})
        Assert.Equal("Jan", row("MOTH"))
        ' After paying, the paid label shows and adding is disabled. Forcing a second payment must
        ' fail on the duplicate key, with that error as the only message.
        Assert.True(form.Label86.Visible)
        Assert.False(form.Button17.Enabled)
        form.Button17.Enabled = True
        form.Button17.PerformClick()
        Assert.Contains("duplicate key", messages.Single())
    End Sub

    <Fact>
    Public Sub ARepeatedPaymentIsFlagged()
        Execute("INSERT INTO EMP_SAL VALUES ('JOCO', 'JOHN', 5000, 500, 300, 'COMPUTER', 'MANAGER', 'Jan')")
        Open(form.TabPage3, form.TabPage7)
        form.ComboBox7.SelectedItem = "Jan"
        form.ListBox5.SelectedItem = "JOCO"
        Assert.True(form.Label86.Visible)
        Assert.False(form.Button17.Enabled)
        ' The earlier payment counts only for its own month, so Feb is open again.
        form.ComboBox7.SelectedItem = "Feb"
        Assert.False(form.Label86.Visible)
        Assert.True(form.Button17.Enabled)
    End Sub

    <Fact>
    Public Sub PaySlipShowsTheReportForTheIdAndMonthPaid()
        Execute("INSERT INTO EMP_SAL VALUES ('JOCO', 'JOHN', 5000, 500, 300, 'COMPUTER', 'MANAGER', 'Jan')")
        Open(form.TabPage3, form.TabPage23)
        form.ComboBox15.SelectedItem = "Jan"
        ' Choosing Jan must list only the ids paid in Jan. The payslip parameters are then the id
        ' and the month.
        Assert.Equal({"JOCO"}, form.ComboBox14.Items.Cast(Of String)())
        form.ComboBox14.SelectedItem = "JOCO"
        Assert.Equal({"payslip.rpt", "JOCO", "Jan"}, form.CrystalReportViewer3.Text.Split(ControlChars.Lf))
    End Sub
End Class
