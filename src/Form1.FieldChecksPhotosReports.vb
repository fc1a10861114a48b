' Handles input checks, picture selection, report display, a password change and a timed status
' label for an HR screen, all as event handlers on the partial Form1. The Validating handlers
' refuse a non-numeric or too-short phone, mobile or salary entry by cancelling the event, and the
' new-employee pair applies only while ADNEW is False. A chain of eleven timers, each after the
' first started by the one before, spells a status message into Label93 and then hides it. Report
' combo boxes work in pairs: a choice in the first reveals or fills the second, and a choice in
' the second builds a Crystal report with both selections as parameters and hands it to a viewer.
' The password change checks the old entry against the password field, then writes the new value
' to the database through CMD.GETCOM and back into that field.
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button4_Click compares the old-password box against this field and updates it after a
    ''' change; while it is Nothing, VB's = treats it as equal to an empty string, so an empty
    ''' old-password box matches.
    ''' </summary>
    Dim password As String

#Region "employee"
    Private Sub mo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mo.Validating
        ' Both checks always run, so an entry that fails both, such as an empty box, shows two
        ' messages; e.Cancel = True keeps the focus in mo until the text passes.
        Try
            If IsNumeric(mo.Text) = False Then
                MsgBox("invalid entry")
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
        ' Len counts characters, not digits, and IsNumeric also accepts a leading sign, so
        ' "-123456789" (10 characters) passes both checks.
        If Len(mo.Text) < 10 Then
            MsgBox("mobile number must be of 10 character")
            e.Cancel = True
        End If
    End Sub

    Private Sub t6tel_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles t6tel.Validating
        ' Same two-step check as mo with a 7-character minimum: "1234567" passes, while "123456"
        ' shows only the length message and keeps the focus in t6tel.
        Try
            If IsNumeric(t6tel.Text) = False Then
                MsgBox("invalid entry")
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
        If Len(t6tel.Text) < 7 Then
            MsgBox("telephone number must be of 7 character")
            e.Cancel = True
        End If
    End Sub
    Private Sub t6sal_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles t6sal.Validating
        Try
            ' Salary gets only the numeric test, so any length is accepted, and an empty box is
            ' refused because IsNumeric("") is False.
            If IsNumeric(t6sal.Text) = False Then
                MsgBox("invalid entry")
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

    Private Sub t6sal_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t6sal.TextChanged



    End Sub
#Region "new employee"


    ''' <summary>
    ''' New employee's telephone check with the same 7-character minimum as t6tel. It runs only
    ''' while ADNEW is False.
    ''' </summary>
    Private Sub TEL_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TEL.Validating
        If ADNEW = False Then

            Try
                If IsNumeric(TEL.Text) = False Then
                    MsgBox("invalid entry")
                    e.Cancel = True
                End If
            Catch ex As Exception

            End Try
            ' The length check sits in its own Try and runs even after the numeric test has
            ' cancelled, so an entry like "12ab" gets both messages.
            Try
                If Len(TEL.Text) < 7 Then
                    MsgBox("Telephone no. must not less then 7 digit")
                    e.Cancel = True
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' New employee's mobile check with a 10-character minimum, also skipped while ADNEW is True.
    ''' </summary>
    Private Sub MOB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MOB.Validating
        If ADNEW = False Then
            Try
                If IsNumeric(MOB.Text) = False Then
                    MsgBox("invalid entry")
                    e.Cancel = True
                End If
            Catch ex As Exception

            End Try
            ' "98765" is numeric but only 5 characters long, so only the length message appears
            ' and the focus stays in MOB.
            Try
                If Len(MOB.Text) < 10 Then
                    MsgBox("Mobile no. must not less then 10 digit")
                    e.Cancel = True
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' A check that refuses a box keeps the focus there, but not the program open: Mono checks every
    ''' box, filled or not, when the form closes.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub
#End Region

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub


#Region "main timer"
    ''' <summary>
    ''' Each handler in this chain adds its piece to Label93, enables the next timer and disables
    ''' itself, so each one fires once per run.
    ''' </summary>
    Private Sub timeadd_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timeadd.Tick
        Label93.Visible = True
        ' This assigns rather than appends, so starting timeadd again resets the text before the
        ' later timers add to it.
        Label93.Text = "S"
        Timer2.Enabled = True
        timeadd.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' From here on the text is appended, so the message comes out whole only when every tick
        ' runs in order; enabling a later timer on its own would add to whatever the label already
        ' holds.
        Label93.Text = Label93.Text + "U"
        Timer3.Enabled = True
        Timer2.Enabled = False

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Label93.Text = Label93.Text + "CC"
        Timer4.Enabled = True
        Timer3.Enabled = False
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Label93.Text = Label93.Text + "FU"
        Timer5.Enabled = True
        Timer4.Enabled = False
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Label93.Text = Label93.Text + "LL"
        Timer6.Enabled = True
        Timer5.Enabled = False
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' The trailing spaces separate the two words shown in the label.
        Label93.Text = Label93.Text + "Y  "
        Timer7.Enabled = True
        Timer6.Enabled = False
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Label93.Text = Label93.Text + "AD"
        Timer8.Enabled = True
        Timer7.Enabled = False
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Label93.Text = Label93.Text + "D"
        Timer9.Enabled = True
        Timer8.Enabled = False
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Label93.Text = Label93.Text + "E"
        Timer10.Enabled = True
        Timer9.Enabled = False
    End Sub

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        Label93.Text = Label93.Text + "D.."
        Timer11.Enabled = True
        Timer10.Enabled = False
    End Sub

    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        ' Ends the chain: the label is hidden but keeps its full text until timeadd's next tick
        ' overwrites it.
        Label93.Visible = False
        Timer11.Enabled = False
    End Sub
#End Region

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' path is assigned before the image loads, so a file that fails to load still changes
            ' path while the picture stays as it was.
            path = OpenFileDialog1.FileName
            ' Image.FromFile keeps the source file open while the image is in use, so the image it
            ' replaces is released.
            Dim old = PictureBox1.Image
            ' The new image is set before the old one is disposed, so the box never holds a
            ' disposed image.
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
            If old IsNot Nothing Then old.Dispose()
            ' The copy goes to ii.jpg in the current working directory, over the one before.
            File.Copy(path, "ii.jpg", True)


        Catch ex As Exception
            ' Any failure in the dialog, the load or the copy lands here, and steps already done
            ' stay done; a failed copy still leaves the new picture showing.
            MsgBox(ex.Message)


        End Try

    End Sub


    ''' <summary>
    ''' Unlike PictureBox1 there is no copy here. edit is set only after the image has loaded, so a
    ''' load that fails, shown as a message, leaves it unchanged.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' As in PictureBox1, path changes before the load, even if the load then fails.
            path = OpenFileDialog1.FileName
            Dim old = PictureBox2.Image
            PictureBox2.Image = Image.FromFile(OpenFileDialog1.FileName)
            If old IsNot Nothing Then old.Dispose()
            ' Nothing here sets this back to False, so after one successful pick it stays True
            ' even if a later load fails.
            photoPicked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


#Region "reports"
    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        ' ComboBox11 appears only after a first choice in ComboBox10, so the attendance report
        ' normally gets both parameters.
        ComboBox11.Visible = True
        ComboBox11.Focus()

    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        ' A fresh report is built on every change. Index 0 takes ComboBox10's choice and index 1
        ' ComboBox11's, so the indexes must follow the order of the report's parameter fields.
        Dim report As New hrm.attendance_rpt
        report.SetParameterValue(0, ComboBox10.SelectedItem)
        report.SetParameterValue(1, ComboBox11.SelectedItem)
        CrystalReportViewer2.ReportSource = report


    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        ' Single-parameter report rebuilt on each selection; unlike ComboBox13 there is no Try, so
        ' a failure here is not caught in this handler.
        Dim report As New hrm.appraisalReport1
        report.SetParameterValue(0, ComboBox12.SelectedItem)
        CrystalReportViewer4.ReportSource = report

    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        Try
            ' Index 0 is vacanciesReport1's only parameter field, Parameter_vac; on failure a
            ' message shows and the viewer keeps its previous report.
            Dim report As New hrm.vacanciesReport1
            report.SetParameterValue(0, ComboBox13.SelectedItem)
            CrystalReportViewer6.ReportSource = report
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        ComboBox14.Visible = True
        ComboBox14.Focus()
        Try
            ' Each emp_sal row whose MOTH equals the chosen month adds its trimmed empid, so an id
            ' with two rows for that month appears twice. ComboBox14 is cleared only after the
            ' query returns, so a failing query leaves the previous month's ids in the list.
            CMD.GETCOM("SELECT * FROM emp_sal where MOTH='" & SqlEscape(ComboBox15.SelectedItem) & "'")
            ComboBox14.Items.Clear()
            For row As Int32 = 0 To CMD.datatab.Rows.Count - 1
                ComboBox14.Items.Add(Trim(CMD.datatab.Rows(row).Item("empid").ToString))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        ' Index 0 takes the employee id and index 1 the month, matching payslip's Parameter_id and
        ' Parameter_month. ComboBox14 is hidden afterwards, so picking another employee needs a
        ' new month choice in ComboBox15, which shows it again.
        Dim report As New hrm.payslip
        report.SetParameterValue(0, ComboBox14.SelectedItem)
        report.SetParameterValue(1, ComboBox15.SelectedItem)
        CrystalReportViewer3.ReportSource = report
        ComboBox14.Visible = False
        CrystalReportViewer3.Focus()
    End Sub

#End Region

    ''' <summary>
    ''' The update runs only when the old password equals password and both new entries match. On either
    ''' failure the fields keep what was typed.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox12.Text = password Then
            If TextBox13.Text = TextBox14.Text Then
                ' The UPDATE has no WHERE clause, so every row of the PASSWORD table gets the new
                ' value. The field below changes only after GETCOM returns; if GETCOM throws,
                ' nothing here catches it and password keeps its old value.
                CMD.GETCOM("update PASSWORD set PASSWORD = '" & SqlEscape(TextBox13.Text) & "'")
                password = TextBox13.Text
                MsgBox("Successfuly changed")
                TextBox12.Clear()
                TextBox13.Clear()
                TextBox14.Clear()
            Else
                MsgBox("Confirmation failed")
            End If
        Else
            MsgBox("Old password is invalid")
        End If
    End Sub

End Class
