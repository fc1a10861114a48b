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
        Assert.Equal(Now.Month, form.ComboBox7.Items.Count)
        Dim title = form.Text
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
        Assert.Equal({"invalid user name or password"}, messages)
        Assert.False(form.TabControl1.Visible)
        form.TextBox1.Text = "admin"
        form.TextBox2.Text = "admin"
        form.Button8.PerformClick()
        Assert.False(form.GroupBox10.Visible)
        Assert.True(form.TabControl1.Visible)
    End Sub

    <Fact>
    Public Sub Button15ClosesTheProgram()
        form.Button15.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
