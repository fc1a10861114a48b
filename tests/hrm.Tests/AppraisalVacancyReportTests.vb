Imports System.IO

Public Class AppraisalVacancyReportTests
    Inherits Harness

    <Fact>
    Public Sub AddAppraisalStoresTheTextAndCountsItsCharacters()
        ' Picking JOCO, the one seeded employee, is expected to fill the name, department and
        ' designation from its PERSONAL_DETAIL row.
        Open(form.TabPage4, form.TabPage10)
        form.ComboBox2.SelectedItem = "JOCO"
        Assert.Equal({"JOHN", "COMPUTER", "MANAGER"}, {form.t10nam.Text, form.t10dept.Text, form.t10des.Text})
        ' The box allows 100 characters. "Isn't late" has 10, so the counter label shows 100 - 10
        ' = 90 left and the progress bar shows 10. The apostrophe also checks that the text
        ' reaches the table unchanged.
        form.app.Text = "Isn't late"
        Assert.Equal("90", form.Label49.Text)
        Assert.Equal(10, form.ProgressBar1.Value)
        ' At 101 characters the text is over the limit, so it is expected to go back to the last
        ' accepted text.
        form.app.Text = New String("x"c, 101)
        Assert.Equal("Isn't late", form.app.Text)
        form.Button9.PerformClick()
        Assert.Equal("Isn't late", Query("SELECT APPREREPORT FROM EMP_APPRAISAL WHERE EMPID = 'JOCO'").Rows(0)(0))
        Assert.Contains("JOCO", form.ListBox4.Items.Cast(Of String)())
        ' Button7 is expected to clear the page and put back the default appraisal text Good.
        form.Button7.PerformClick()
        Assert.Equal({"", "Good"}, {form.t10nam.Text, form.app.Text})
    End Sub

    <Fact>
    Public Sub AnEmployeeWithAnAppraisalCannotGetASecond()
        ' A stored appraisal must show the warning label, disable the add button and load the
        ' stored text, so that no second row can be added.
        Execute("INSERT INTO EMP_APPRAISAL VALUES ('JOCO', 'JOHN', 'MANAGER', 'COMPUTER', 'Punctual')")
        Open(form.TabPage4, form.TabPage10)
        form.ComboBox2.SelectedItem = "JOCO"
        Assert.True(form.Label67.Visible)
        Assert.False(form.Button9.Enabled)
        Assert.Equal("Punctual", form.app.Text)
    End Sub

    <Fact>
    Public Sub UpdateAppraisalStoresTheNewText()
        Execute("INSERT INTO EMP_APPRAISAL VALUES ('JOCO', 'JOHN', 'MANAGER', 'COMPUTER', 'Punctual')")
        ' Form1 fills its lists when loaded, so it is reloaded for ListBox4 to list the appraisal
        ' inserted here.
        Reload()
        Open(form.TabPage4, form.TabPage11)
        form.ListBox4.SelectedItem = "JOCO"
        Assert.Equal({"JOHN", "Punctual", "COMPUTER"}, {form.t11name.Text, form.t11app.Text, form.t11dept.Text})
        ' The new text has 20 characters, so the label shows 100 - 20 = 80.
        form.t11app.Text = "Punctual, isn't late"
        Assert.True(form.Label70.Visible)
        Assert.Equal("80", form.Label70.Text)
        form.Button1.PerformClick()
        Assert.Equal("Punctual, isn't late", Query("SELECT APPREREPORT FROM EMP_APPRAISAL WHERE EMPID = 'JOCO'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub VacanciesAreAddedUpdatedAndRemoved()
        Open(form.TabPage13)
        form.ComboBox4.SelectedItem = "COMPUTER"
        form.ComboBox3.SelectedItem = "CLERCK"
        ' With no vacancy stored for this department and position, only adding is enabled.
        Assert.Equal({True, False, False}, {form.Button13.Enabled, form.Button11.Enabled, form.Button14.Enabled})
        form.TextBox15.Text = "4"
        ' The second add of the same department and position must be refused with one message and
        ' leave a single row.
        form.Button13.PerformClick()
        form.Button13.PerformClick()
        Assert.Equal({"Not doplicate value allowed ...."}, messages)
        Dim row = Query("SELECT * FROM EMP_VACANCIES").Rows.Cast(Of DataRow)().Single()
        Assert.Equal({"COMPUTER", "CLERCK"}, {row("DEPT"), row("POSITION")})
        ' NO_VACC reads back as a decimal, and DEADLINE holds only the date part of the picker.
        Assert.Equal(4D, row("NO_VACC"))
        Assert.Equal(form.DateTimePicker4.Value.Date, row("DEADLINE"))
        ' Moving to another position and back reloads the stored vacancy: adding turns off,
        ' updating and deleting turn on, and the count returns as 4.
        form.ComboBox3.SelectedItem = "MANAGER"
        form.ComboBox3.SelectedItem = "CLERCK"
        Assert.Equal({False, True, True}, {form.Button13.Enabled, form.Button11.Enabled, form.Button14.Enabled})
        Assert.Equal("4", form.TextBox15.Text)
        form.TextBox15.Text = "2"
        form.Button11.PerformClick()
        Assert.True(form.lupdated.Visible)
        Assert.Equal(2D, Query("SELECT NO_VACC FROM EMP_VACANCIES").Rows(0)(0))
        form.Button14.PerformClick()
        Assert.True(form.ldeleted.Visible)
        Assert.Equal(0, Count("SELECT count(*) FROM EMP_VACANCIES"))
        Assert.Equal({True, False, False}, {form.Button13.Enabled, form.Button11.Enabled, form.Button14.Enabled})
    End Sub

    <Fact>
    Public Sub AStoredCountOfZeroIsDeletedWhenLoaded()
        ' A stored count of 0 is expected to be deleted as soon as it is selected, with a single
        ' "deleted" message, leaving the page ready to add.
        Execute("INSERT INTO EMP_VACANCIES VALUES ('SALSE', 0, 'MANAGER', '2011-04-30')")
        Open(form.TabPage13)
        form.ComboBox4.SelectedItem = "SALSE"
        form.ComboBox3.SelectedItem = "MANAGER"
        Assert.Equal({"deleted"}, messages)
        Assert.Equal(0, Count("SELECT count(*) FROM EMP_VACANCIES"))
        Assert.Equal({True, False, False}, {form.Button13.Enabled, form.Button11.Enabled, form.Button14.Enabled})
    End Sub

    <Fact>
    Public Sub ReportsShowTheChosenReportAndValues()
        ' These rows and the reload fill the report lists. Each viewer's text is its report's
        ' resource name, followed by one line per parameter value in parameter order.
        Execute("INSERT INTO EMP_ATTENDANC (EMPID, NAME, DAT, ATTENDANC, OVERTIME) VALUES ('JOCO', 'JOHN', '2011-05-12', 'P', 2)")
        Execute("INSERT INTO EMP_APPRAISAL VALUES ('JOCO', 'JOHN', 'MANAGER', 'COMPUTER', 'Punctual')")
        Reload()
        Open(form.TabPage14, form.TabPage15)
        form.ComboBox6.SelectedItem = "JOCO"
        Assert.Equal({"emp.rpt", "JOCO"}, form.CrystalReportViewer1.Text.Split(ControlChars.Lf))
        Open(form.TabPage16)
        ' The employee list appears only once a month is chosen. The attendance report takes the
        ' month, then the id.
        form.ComboBox10.SelectedItem = "may"
        Assert.True(form.ComboBox11.Visible)
        form.ComboBox11.SelectedItem = "JOCO"
        Assert.Equal({"attendance_rpt.rpt", "may", "JOCO"}, form.CrystalReportViewer2.Text.Split(ControlChars.Lf))
        Open(form.TabPage18)
        form.ComboBox12.SelectedItem = "JOCO"
        Assert.Equal({"appraisalReport1.rpt", "JOCO"}, form.CrystalReportViewer4.Text.Split(ControlChars.Lf))
        Open(form.TabPage24)
        form.ComboBox13.SelectedItem = "SALSE"
        Assert.Equal({"vacanciesReport1.rpt", "SALSE"}, form.CrystalReportViewer6.Text.Split(ControlChars.Lf))
    End Sub

    <Fact>
    Public Sub HelpPagesStandBesideTheProgram()
        ' main.htm must hold each tab page's title at the end of a link text, and AB.html must
        ' hold the system's title. Both are read from the web folder beside the test binaries.
        Dim web = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "web")
        Dim index = File.ReadAllText(Path.Combine(web, "main.htm"))
        For Each page As TabPage In form.TabControl1.TabPages
            Assert.Contains(page.Text & "</a>", index)
        Next
        Assert.Contains("Human Resource Management System", File.ReadAllText(Path.Combine(web, "AB.html")))
    End Sub

    <Fact>
    Public Sub ChangePasswordTakesEffectAtTheNextLogin()
        ' The new password is checked only after a reload, through the login box, which must then
        ' reveal TabControl1.
        Open(form.TabPage20, form.TabPage12)
        form.TextBox12.Text = "admin"
        form.TextBox13.Text = "secret"
        form.TextBox14.Text = "secret"
        form.Button4.PerformClick()
        Assert.Equal({"Successfuly changed"}, messages)
        Reload()
        form.TextBox1.Text = "admin"
        form.TextBox2.Text = "secret"
        form.Button8.PerformClick()
        Assert.True(form.TabControl1.Visible)
    End Sub

    <Fact>
    Public Sub AWrongOldPasswordOrConfirmationChangesNothing()
        ' First the old password is wrong, then the confirmation differs. Each attempt must give
        ' its own message and leave the stored password as admin.
        Open(form.TabPage20, form.TabPage12)
        form.TextBox12.Text = "wrong"
        form.TextBox13.Text = "secret"
        form.TextBox14.Text = "secret"
        form.Button4.PerformClick()
        form.TextBox12.Text = "admin"
        form.TextBox14.Text = "secrets"
        form.Button4.PerformClick()
        Assert.Equal({"Old password is invalid", "Confirmation failed"}, messages)
        Assert.Equal("admin", Query("SELECT PASSWORD FROM PASSWORD").Rows(0)(0))
    End Sub
End Class
