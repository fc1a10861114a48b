''' <summary>
''' Tests drive the main form through its controls against database rows inserted with Execute,
''' calling Reload after inserts so the form is read again. Shown messages collect in messages for
''' checks.
''' </summary>
Public Class StartTests
    Inherits Harness

    <Fact>
    Public Sub OpensAtTheLoginPanelWithTheListsFilled()
        Execute("INSERT INTO EMP_ATTENDANC (EMPID, NAME, DAT, ATTENDANC, OVERTIME) VALUES ('JOCO', 'JOHN', '2011-05-12', 'P', 2)")
        Execute("INSERT INTO EMP_APPRAISAL VALUES ('JOCO', 'JOHN', 'MANAGER', 'COMPUTER', 'Good')")
        Reload()
        Assert.True(form.GroupBox10.Visible)
        Assert.False(form.TabControl1.Visible)
        For Each list In {form.ListBox1.Items, form.ListBox3.Items, form.ListBox4.Items}
            Assert.Contains("JOCO", list.Cast(Of String)())
        Next
        Assert.Equal({"may"}, form.ComboBox10.Items.Cast(Of String)())
        ' Expects one entry per month so far this year: five in May, twelve in December.
        Assert.Equal(Now.Month, form.ComboBox7.Items.Count)
        Dim title = form.Text
        ' Pumps events for at most two seconds so the title can change; if it never does, Matches
        ' fails rather than the test hanging.
        Dim until = Now.AddSeconds(2)
        While form.Text = title AndAlso Now < until
            Application.DoEvents()
        End While
        Assert.Matches("Human Resource Management System +\d+:\d\d:\d\d", form.Text)
    End Sub

    <Fact>
    Public Sub TheSeededLoginShowsTheTabsAndAWrongOneIsRefused()
        form.TextBox1.Text = "admin"
        form.TextBox2.Text = "wrong"
        form.Button8.PerformClick()
        ' A wrong password must give exactly one message and leave the tabs hidden.
        Assert.Equal({"invalid user name or password"}, messages)
        Assert.False(form.TabControl1.Visible)
        form.TextBox1.Text = "admin"
        form.TextBox2.Text = "admin"
        form.Button8.PerformClick()
        Assert.False(form.GroupBox10.Visible)
        Assert.True(form.TabControl1.Visible)
        Execute("INSERT INTO PASSWORD VALUES ('clerk', 'clerk')")
        Reload()
        form.TextBox1.Text = "clerk"
        form.TextBox2.Text = "clerk"
        form.Button8.PerformClick()
        Assert.True(form.TabControl1.Visible)
    End Sub

    <Fact>
    Public Sub Button15ClosesTheProgramWithNoMessage()
        form.Button15.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowEndsTheProgramThoughBoxesAreEmpty()
        Open(form.TabPage1, form.TabPage5)
        form.Close()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnErrorThatNothingCatchesIsShownAndTheProgramGoesOn()
        ' A day outside the picker's range, as Mono's calendar lets a user click, while the program runs as it starts.
        Dim joining = form.DateTimePicker2.Value
        Dim wentOn = False
        ' The default 100 ms interval makes picking fire soon after the message loop starts.
        ' Checking fires at one second, after the failed assignment has been handled.
        Using picking As New Timer With {.Enabled = True}, checking As New Timer With {.Enabled = True, .Interval = 1000}
            AddHandler picking.Tick,
                Sub()
                    picking.Stop()
                    form.DateTimePicker2.Value = form.DateTimePicker2.MaxDate.AddDays(1)
                End Sub
            AddHandler checking.Tick,
                Sub()
                    checking.Stop()
                    ' This passes only if the form is still open and the picker kept its starting
                    ' value after the rejected assignment.
                    wentOn = Not form.IsDisposed AndAlso form.DateTimePicker2.Value = joining
                    ' Closing the form lets Run return, so the test ends.
                    form.Button15.PerformClick()
                End Sub
            ' Run blocks until the form closes, and both timers tick inside its message loop.
            hrm.My.MyProject.Application.Run({})
        End Using
        Assert.True(wentOn)
        Assert.Contains("MaxDate", messages.Single())
    End Sub
End Class
