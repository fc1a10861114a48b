Imports System.IO
Imports System.Drawing.Imaging

Public Class EmployeeTests
    Inherits Harness

    Private Sub FillNewEmployee(ByVal name As String, ByVal dept As String)
        ' Fills the add page with valid values. The generated id joins the first two letters of
        ' the name and of the department, so MARY in SALSE gives MASA.
        Open(form.TabPage1, form.TabPage5)
        form.NAM.Text = name
        form.FNAME.Text = "MARK"
        form.ADDE.Text = "LAKE ROAD"
        form.MAD.Text = "LAKE ROAD"
        form.TEL.Text = "7654321"
        form.MOB.Text = "9123456780"
        form.SAL.Text = "4000"
        form.ComboBox1.SelectedItem = dept
        form.ComboBox5.SelectedItem = "SALSEMAN"
        form.DateTimePicker1.Value = New Date(1990, 6, 15)
    End Sub

    <Fact>
    Public Sub AddStoresTheEmployeeAndThePickedPhoto()
        FillNewEmployee("MARY", "SALSE")
        ' An apostrophe in the text must be stored as typed.
        form.FNAME.Text = "O'NEIL"
        form.IDGENERATE.PerformClick()
        ' Each click opens the file dialog, which the harness answers with photo after about 20 of
        ' its 50 ms ticks.
        Click(form.PictureBox1)
        Click(form.PictureBox1)
        Assert.Equal("MASA", form.UID.Text)
        ' Age counts whole years: in year Y it is Y - 1990, less 1 while 15 June of Y has not yet
        ' come.
        Assert.Equal(CStr(Today.Year - 1990 - If(Today < New Date(Today.Year, 6, 15), 1, 0)), form.AGE.Text)
        form.ADD.PerformClick()
        ' The confirmation is the only message box. With no replies queued, the harness presses
        ' its first button.
        Assert.Equal({"Do You Want To Add This Record In Your Database"}, messages)
        Dim row = Query("SELECT * FROM PERSONAL_DETAIL WHERE EMPID = 'MASA'").Rows(0)
        Assert.Equal("MARY", row("NAME"))
        Assert.Equal("O'NEIL", row("FNAME"))
        Assert.Equal(New Date(1990, 6, 15), row("DOB"))
        Assert.Equal("SALSEMAN", row("DEGIANATION"))
        Assert.Equal(File.ReadAllBytes(photo), Query("SELECT IMG FROM IMGTABLE WHERE ID = 'MASA'").Rows(0)(0))
        Assert.Contains("MASA", form.ListBox2.Items.Cast(Of String)())
        Dim until = Now.AddSeconds(5)
        ' Label93 is expected to change after ADD returns, so events are pumped for up to five
        ' seconds.
        While form.Label93.Text <> "SUCCFULLY  ADDED.." AndAlso Now < until
            Application.DoEvents()
        End While
        Assert.Equal("SUCCFULLY  ADDED..", form.Label93.Text)
        ' ADDNEW must clear the page and reset the designation to SELECT ONE, so a second employee
        ' gets its own id: PAUL in PURCHASE gives PAPU.
        form.ADDNEW.PerformClick()
        Assert.Equal("", form.NAM.Text)
        Assert.Equal("SELECT ONE", form.ComboBox5.Text)
        FillNewEmployee("PAUL", "PURCHASE")
        form.IDGENERATE.PerformClick()
        Assert.Equal("PAPU", form.UID.Text)
    End Sub

    <Fact>
    Public Sub ADayFirstCultureKeepsTheMonthsAndTheDates()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-GB, where the day comes first, the month list must still hold the abbreviated
        ' names from January up to this month. Stored dates must not swap day and month. The
        ' culture is put back in Finally for the tests that follow.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Reload()
            Assert.Equal(Enumerable.Range(1, Now.Month).Select(Function(m) MonthName(m, True)), form.ComboBox7.Items.Cast(Of String)())
            FillNewEmployee("MARY", "SALSE")
            form.IDGENERATE.PerformClick()
            Click(form.PictureBox1)
            form.ADD.PerformClick()
            Assert.Equal(New Date(1990, 6, 15), Query("SELECT DOB FROM PERSONAL_DETAIL WHERE EMPID = 'MASA'").Rows(0)(0))
            Open(form.TabPage2, form.TabPage8)
            form.ListBox2.SelectedItem = "MASA"
            form.Button5.PerformClick()
            Assert.Equal(New Date(2011, 5, 12), Query("SELECT DAT FROM EMP_ATTENDANC WHERE EMPID = 'MASA'").Rows(0)(0))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ATakenIdGetsANumber()
        FillNewEmployee("JOHN", "COMPUTER")
        ' JOHN in COMPUTER gives JOCO, which the seeded row already holds, so a 0 is appended.
        form.IDGENERATE.PerformClick()
        Assert.Equal("JOCO0", form.UID.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyFieldIsRefusedAndNothingIsStored()
        FillNewEmployee("", "SALSE")
        ' An empty name must block the id and, with an id typed by hand, the add, with nothing
        ' written to either table.
        form.IDGENERATE.PerformClick()
        Assert.Equal({"FILL THE DATA THEN CREATE ID"}, messages)
        form.UID.Text = "MASA"
        form.ADD.PerformClick()
        Assert.Equal("Field should not be empty", messages.Last())
        Assert.Equal(0, Count("SELECT count(*) FROM PERSONAL_DETAIL WHERE EMPID = 'MASA'"))
        Assert.Equal(0, Count("SELECT count(*) FROM IMGTABLE WHERE ID = 'MASA'"))
    End Sub

    <Fact>
    Public Sub ViewShowsTheStoredRecordAndPhoto()
        Open(form.TabPage1, form.TabPage6)
        form.ListBox1.SelectedItem = "JOCO"
        Assert.Equal("JOHN", form.t6name.Text)
        Assert.Equal("COMPUTER", form.ldept.Text)
        Assert.Equal("9876543210", form.lmo.Text)
        Assert.Equal(New Date(1980, 1, 2), form.dob.Value.Date)
        ' The photo is the seeded CLICK.JPG, so it must come back as JPEG.
        Assert.Equal(ImageFormat.Jpeg, form.PictureBox2.Image.RawFormat)
    End Sub

    <Fact>
    Public Sub EditStoresTheChangesAndTheNewPhoto()
        Open(form.TabPage1, form.TabPage6)
        form.ListBox1.SelectedItem = "JOCO"
        form.Button2.PerformClick()
        form.t6name.Text = "JOHNNY"
        form.fnam.Text = "O'NEIL"
        form.t6sal.Text = "6000"
        ' schema.sql is not an image. Picking it and then photo must leave exactly one stored
        ' photo, with photo's bytes, while department and designation keep their values.
        Click(form.PictureBox2, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
        Click(form.PictureBox2)
        form.Button3.PerformClick()
        Dim row = Query("SELECT * FROM PERSONAL_DETAIL WHERE EMPID = 'JOCO'").Rows(0)
        Assert.Equal("JOHNNY", row("NAME"))
        Assert.Equal("O'NEIL", row("FNAME"))
        Assert.Equal(6000D, row("SALARY"))
        Assert.Equal("COMPUTER", row("DEPT"))
        Assert.Equal("MANAGER", row("DEGIANATION"))
        Assert.Equal(File.ReadAllBytes(photo), Query("SELECT IMG FROM IMGTABLE WHERE ID = 'JOCO'").Rows.Cast(Of DataRow)().Single()(0))
    End Sub

    <Fact>
    Public Sub AnUnderageBirthDateOrABadNumberIsRefused()
        Open(form.TabPage1, form.TabPage6)
        form.ListBox1.SelectedItem = "JOCO"
        form.Button2.PerformClick()
        ' A birth date ten years back must keep the focus, as must a mobile number with a letter
        ' and two digits in MOB. The seeded telephone passes, and the four messages must come in
        ' this order.
        form.dob.Value = Today.AddYears(-10)
        form.mo.Text = "98765x"
        Assert.False(Leaves(form.dob))
        Assert.False(Leaves(form.mo))
        Assert.True(Leaves(form.t6tel))
        form.MOB.Text = "12"
        Assert.False(Leaves(form.MOB))
        Assert.Equal({"Age should be minimum 18 yrs", "invalid entry", "mobile number must be of 10 character", "Mobile no. must not less then 10 digit"}, messages)
    End Sub

    <Fact>
    Public Sub AnIdNoLongerStoredIsPassedOver()
        Execute("INSERT INTO EMP_APPRAISAL VALUES ('JOCO', 'JOHN', 'MANAGER', 'COMPUTER', 'Good')")
        Reload()
        Open(form.TabPage1, form.TabPage6)
        ' The lists still hold JOCO after its row is deleted behind the form's back. Selecting it
        ' in each list must show no message box.
        Execute("DELETE FROM PERSONAL_DETAIL")
        For Each list As ListControl In {form.ListBox1, form.ListBox2, form.ListBox5, form.ComboBox2, form.ListBox4}
            list.SelectedIndex = 0
        Next
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheEmployeeEverywhere()
        Execute("INSERT INTO EMP_ATTENDANC (EMPID, NAME, DAT, ATTENDANC, OVERTIME) VALUES ('JOCO', 'JOHN', '2011-05-12', 'P', 2)")
        Execute("INSERT INTO EMP_APPRAISAL VALUES ('JOCO', 'JOHN', 'MANAGER', 'COMPUTER', 'Good')")
        Open(form.TabPage1, form.TabPage6)
        form.ListBox1.SelectedItem = "JOCO"
        ' Button16 then Button3 must delete JOCO from all three tables and from IMGTABLE, and
        ' clear the lists, without any message box.
        form.Button16.PerformClick()
        form.Button3.PerformClick()
        For Each table In {"PERSONAL_DETAIL", "EMP_ATTENDANC", "EMP_APPRAISAL"}
            Assert.Equal(0, Count("SELECT count(*) FROM " & table & " WHERE EMPID = 'JOCO'"))
        Next
        Assert.Equal(0, Count("SELECT count(*) FROM IMGTABLE WHERE ID = 'JOCO'"))
        Assert.Empty(form.ListBox1.Items)
        Assert.Empty(form.ListBox3.Items)
        Assert.Empty(form.ListBox4.Items)
        Assert.Empty(messages)
    End Sub
End Class
