Public Class StartTests
    Inherits Harness

    <Fact>
    Public Sub OpensAtTheLoginPanelWithTheListsFilled()
        Assert.True(form.GroupBox10.Visible)
        Assert.False(form.TabControl1.Visible)
        Assert.Contains("JOCO", form.ListBox1.Items.Cast(Of String)())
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
End Class
