' Handles the main form's payroll, attendance, vacancy and phone-entry controls. Each database
' step passes SQL built by string concatenation to CMD.GETCOM, and the handlers then read datatab
' right after each call as that query's result. Salary boxes are linked through TextChanged
' handlers: salary sets a 10% allowance, salary plus allowance sets the gross, and gross minus
' deduction sets the net. The paid-salary and attendance checks scan whole tables and disable the
' save button when a matching record exists. The vacancy combos look up a department and position
' pair, delete exhausted rows, and switch the add, update and delete buttons; the phone boxes
' share their last accepted values across paired boxes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Net.Mail
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Doubles each single quote so the value stays inside one SQL string literal, so it's becomes
    ''' it''s. Numbers do not pass through here; they go through Val, which yields a bare number.
    ''' </summary>
    Private Function SqlEscape(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Fills the pay tab from PERSONAL_DETAIL for the chosen EMPID, copying each field into an
    ''' editable box and into its matching lp label. It then checks emp_sal to see whether the
    ''' salary for the ComboBox7 month is already paid.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged

        CMD.GETCOM("SELECT * FROM PERSONAL_DETAIL WHERE EMPID ='" & SqlEscape(ListBox5.SelectedItem) & "'")

        ' Rows.Item(0) needs the EMPID to match a row; with none, as when the list is cleared, there
        ' is nothing to show.
        If datatab.Rows.Count = 0 Then Exit Sub
        TextBox3.Text = Trim(datatab.Rows.Item(0)("name").ToString)
        lpname.Text = TextBox3.Text

        TextBox9.Text = Trim(datatab.Rows.Item(0)("dept").ToString)
        lpdep.Text = TextBox9.Text

        TextBox8.Text = Trim(datatab.Rows.Item(0)("degianation").ToString)
        lpdes.Text = TextBox8.Text

        ' Setting TextBox4 fires TextBox4_TextChanged, so the allowance, gross and net boxes are
        ' recomputed from this salary before the paid check runs.
        TextBox4.Text = Trim(datatab.Rows.Item(0)("SALARY").ToString)
        lpsal.Text = TextBox4.Text


        Try
            CMD.GETCOM("select * from emp_sal")
            Dim i As Integer
            ' A row counts as paid only if the id, name, post, department and ComboBox7 month all
            ' match. Each non-matching row resets the label and button, and a match exits the
            ' loop, so the final state shows whether any row matched. With no emp_sal rows the
            ' loop does not run and the previous state stays.
            For i = 0 To datatab.Rows.Count - 1
                If ListBox5.Text = Trim(datatab.Rows.Item(i)("empid").ToString) And _
                    TextBox3.Text = Trim(datatab.Rows.Item(i)("name").ToString) And _
                    TextBox8.Text = Trim(datatab.Rows.Item(i)("POST").ToString) And _
                    TextBox9.Text = Trim(datatab.Rows.Item(i)("DEPT").ToString) And _
                    ComboBox7.SelectedItem = Trim(datatab.Rows.Item(i)("moth").ToString) Then
                    Label86.Visible = True
                    Button17.Enabled = False
                    Exit For
                Else
                    Label86.Visible = False
                    Button17.Enabled = True

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

   

    ''' <summary>
    ''' The allowance is 10% of the salary and the gross is salary plus allowance, so a salary of
    ''' 5000 gives 500 and 5500. Writing TextBox11 fires TextBox11_TextChanged, and writing TextBox7
    ''' fires TextBox7_TextChanged, which sets the net in TextBox10.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        TextBox11.Text = Val(TextBox4.Text) * 0.1
        Label94.Text = TextBox11.Text
        TextBox7.Text = Val(TextBox4.Text) + Val(TextBox11.Text)

    End Sub

    ''' <summary>
    ''' The net is gross minus deduction, so a gross of 5500 with 300 deducted gives 5200. Val reads
    ''' text that is not a number as 0.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        TextBox10.Text = Val(TextBox7.Text) - Val(TextBox5.Text)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The values follow the emp_sal column order: id, name, salary, allowance, deduction,
        ' department, post, month. Numbers go in unquoted through Val, so text that is not a
        ' number is stored as 0. Once paid, the ID and month are shown as paid.
        Try
            CMD.GETCOM("insert into emp_sal values('" & SqlEscape(ListBox5.SelectedItem) & "','" & SqlEscape(TextBox3.Text) & "'," & Val(TextBox4.Text) & "," & Val(TextBox11.Text) & "," & Val(TextBox5.Text) & ",'" & SqlEscape(TextBox9.Text) & "','" & SqlEscape(TextBox8.Text) & "','" & SqlEscape(ComboBox7.SelectedItem) & "')")
            Label86.Visible = True
            Button17.Enabled = False

            ' Refreshes ComboBox14 with the IDs paid in the month picked in ComboBox15, which can
            ' differ from the ComboBox7 month just saved.
            CMD.GETCOM("SELECT * FROM emp_sal where MOTH='" & SqlEscape(ComboBox15.SelectedItem) & "'")
            ComboBox14.Items.Clear()
            Dim i As Integer

            For i = 0 To datatab.Rows.Count - 1
                ComboBox14.Items.Add(Trim(datatab.Rows.Item(i)("empid").ToString))
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Looks for an attendance row for the employee in ListBox2 on the picked date. When one is
    ''' found, it shows the stored status and disables Button5 so the day cannot be recorded twice.
    ''' </summary>
    Private Sub DateTimePicker5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker5.ValueChanged
        
        CMD.GETCOM("select * from emp_ATTENDANC")
        Dim i As Integer

        For i = 0 To datatab.Rows.Count - 1
            ' The date test compares the picker's full Date value with the stored text converted
            ' to Date, so any time of day in the picker must match as well.
            If ListBox2.SelectedItem = Trim(datatab.Rows.Item(i)("empid").ToString) And _
                    DateTimePicker5.Value = Trim(datatab.Rows.Item(i)("dat").ToString) Then
                Dim storedStatus = Trim(datatab.Rows.Item(i)("ATTENDANC").ToString)
                ' Any stored value other than P is shown as absent. Checking RadioButton2 also
                ' fires RadioButton2_CheckedChanged, which sets TextBox6 to 0.
                If storedStatus = "P" Then
                    RadioButton1.Checked = True
                    status.Text = storedStatus

                Else
                    RadioButton2.Checked = True
                    status.Text = "A"

                End If
                Label32.Visible = True
                Button5.Enabled = False
                Exit For
            Else
                ' This uses the same reset-per-row pattern as the salary check, so the label and
                ' button end up showing whether any row matched.
                Label32.Visible = False
                Button5.Enabled = True
            End If
        Next
    End Sub

    Private Sub T9MONTH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T9MONTH.SelectedIndexChanged
        Try
            ' In PostgreSQL, to_char with 'mon' gives the lowercase three-letter month name, so
            ' T9MONTH items must take that form. The year is not tested, so the count covers that
            ' month in every year.
            Dim presentSql = "select count(*) status from emp_attendanc  where to_char(dat,'mon')='" & SqlEscape(T9MONTH.SelectedItem) & "' and empid='" & SqlEscape(ListBox3.SelectedItem) & "' and ATTENDANC='P'"
            CMD.GETCOM(presentSql)

            ' count(*) always returns one row, so Rows.Item(0) exists even when the count is zero.
            Label44.Text = Trim(datatab.Rows.Item(0)("status").ToString)
            Dim absentSql = "select count(*) status from emp_attendanc  where to_char(dat,'mon')='" & SqlEscape(T9MONTH.SelectedItem) & "' and empid='" & SqlEscape(ListBox3.SelectedItem) & "' and ATTENDANC='A'"
            CMD.GETCOM(absentSql)

            Label88.Text = Trim(datatab.Rows.Item(0)("status").ToString)
        Catch ex As Exception
            ' Any failure in either query clears both counts and T9ovt together.
            Label88.Text = ""
            Label44.Text = ""
            T9ovt.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Reruns the paid check from ListBox5_SelectedIndexChanged when the month changes. Here errors
    ''' are swallowed, which leaves the label and button as they were.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Try
            CMD.GETCOM("select * from emp_sal")
            Dim i As Integer

            For i = 0 To datatab.Rows.Count - 1
                If ListBox5.Text = Trim(datatab.Rows.Item(i)("empid").ToString) And _
                    TextBox3.Text = Trim(datatab.Rows.Item(i)("name").ToString) And _
                    TextBox8.Text = Trim(datatab.Rows.Item(i)("POST").ToString) And _
                    TextBox9.Text = Trim(datatab.Rows.Item(i)("DEPT").ToString) And _
                    ComboBox7.SelectedItem = Trim(datatab.Rows.Item(i)("moth").ToString) Then
                    Label86.Visible = True
                    Button17.Enabled = False
                    Exit For
                Else
                    Label86.Visible = False
                    Button17.Enabled = True

                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        ' DocumentCompleted can fire more than once per navigation, once per frame. The ReadyState
        ' test limits the link dump to the moment the whole page is done, and each href goes only
        ' to the debug output.
        If WebBrowser2.ReadyState = WebBrowserReadyState.Complete Then
            ' Document has finished loading 
            ' Extract links
            For Each lnk As HtmlElement In WebBrowser2.Document.Links
                Debug.Print(lnk.GetAttribute("href"))
            Next
        End If
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Dumps links the same way as the WebBrowser2 handler.
        If WebBrowser1.ReadyState = WebBrowserReadyState.Complete Then
            ' Document has finished loading 
            ' Extract links
            For Each lnk As HtmlElement In WebBrowser1.Document.Links
                Debug.Print(lnk.GetAttribute("href"))
            Next
        End If
    End Sub

    ''' <summary>
    ''' While absent is chosen, TextBox6 is locked at 0. Choosing the other option unlocks it but
    ''' keeps the 0.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            TextBox6.Enabled = False
            TextBox6.Text = 0
        Else
            TextBox6.Enabled = True

        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        TextBox10.Text = Val(TextBox7.Text) - Val(TextBox5.Text)

    End Sub

    ''' <summary>
    ''' Recomputes the gross when the allowance changes. This also runs when TextBox4_TextChanged
    ''' writes TextBox11, so the gross is set twice with the same value.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        TextBox7.Text = Val(TextBox4.Text) + Val(TextBox11.Text)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
     
    End Sub

    ''' <summary>
    ''' ag is filled by dob_ValueChanged. Cancelling holds focus on dob until the shown age is at
    ''' least 18.
    ''' </summary>
    Private Sub dob_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dob.Validating
        If Val(ag.Text) < 18 Then
            MsgBox("Age should be minimum 18 yrs")
            e.Cancel = True
        End If
    End Sub

    Private Sub dob_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dob.ValueChanged
        ' dob.Text is parsed as a date under the current culture.
        Dim dateofbirth As Date = dob.Text
        ' Counts whole years: one is taken off if the birth month is still ahead, or if it is the
        ' birth month and the birth day is still ahead. A year difference of 30, with birth month
        ' 8 day 15 and today month 8 day 10, gives 29.
        Dim age As Integer = Today.Year - dateofbirth.Year
        If (Today.Month < dateofbirth.Month) Then
            age -= 1
        End If
        If Today.Month = dateofbirth.Month And Today.Day < dateofbirth.Day Then
            age -= 1
        End If
        ' When the date box is unchecked, ag keeps its last value.
        If dob.Checked = True Then
            ag.Text = age
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            ' The deadline is written in the 'mm,dd,yy' form of the mask, whatever the culture. Only a
            ' duplicate key reaches the duplicate message.
            CMD.GETCOM("insert into EMP_VACANCIES values('" & SqlEscape(ComboBox4.SelectedItem) & "'," & Val(TextBox15.Text) & ",'" & SqlEscape(ComboBox3.SelectedItem) & "',to_date('" & Format(DateTimePicker4.Value, "MM,dd,yy") & "','mm,dd,yy'))")


        Catch ex As Npgsql.PostgresException When ex.SqlState = "23505"
            MsgBox("Not doplicate value allowed ....")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Looks up the vacancy for the department and position pair, and deletes a row whose NO_VACC
    ''' is 0 or less at once. The buttons then switch: only add (Button13) works when no vacancy
    ''' stands, and only update (Button11) and delete (Button14) work when one does.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Try
            CMD.GETCOM("select * from EMP_VACANCIES where dept='" & SqlEscape(ComboBox4.SelectedItem) & "' and position= '" & SqlEscape(ComboBox3.SelectedItem) & "'")
            ' With no matching row, Rows.Item(0) throws, and the Catch treats the pair as having
            ' no vacancies.
            TextBox15.Text = Trim(datatab.Rows.Item(0)("NO_VACC").ToString)
            DateTimePicker4.Value = datatab.Rows.Item(0)("DEADLINE")
            If Val(TextBox15.Text) <= 0 Then
                CMD.GETCOM("delete from EMP_VACANCIES where dept='" & SqlEscape(ComboBox4.SelectedItem) & "' and position= '" & SqlEscape(ComboBox3.SelectedItem) & "'")
                MsgBox("deleted")
                Button14.Enabled = False
                Button11.Enabled = False
                Button13.Enabled = True
            Else
                Button11.Enabled = True
                Button14.Enabled = True
                Button13.Enabled = False
            End If


        Catch ex As Exception
            TextBox15.Text = 0
            If Val(TextBox15.Text) <= 0 Then
                Button14.Enabled = False
                Button11.Enabled = False
                Button13.Enabled = True
            Else
                Button14.Enabled = True
                Button11.Enabled = True
                Button13.Enabled = False
            End If


        End Try
    End Sub

    ''' <summary>
    ''' Runs the same lookup as ComboBox4_SelectedIndexChanged. Both handlers read both combos, so a
    ''' change to either one reruns it for the pair.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Try
            CMD.GETCOM("select * from EMP_VACANCIES where dept='" & SqlEscape(ComboBox4.SelectedItem) & "' and position= '" & SqlEscape(ComboBox3.SelectedItem) & "'")
            TextBox15.Text = Trim(datatab.Rows.Item(0)("NO_VACC").ToString)
            DateTimePicker4.Value = datatab.Rows.Item(0)("DEADLINE")
            If Val(TextBox15.Text) <= 0 Then
                CMD.GETCOM("delete from EMP_VACANCIES where dept='" & SqlEscape(ComboBox4.SelectedItem) & "' and position= '" & SqlEscape(ComboBox3.SelectedItem) & "'")
                MsgBox("deleted")
                Button14.Enabled = False
                Button11.Enabled = False
                Button13.Enabled = True
            Else
                Button11.Enabled = True
                Button14.Enabled = True
                Button13.Enabled = False
            End If


        Catch ex As Exception
            TextBox15.Text = 0
            If Val(TextBox15.Text) <= 0 Then
                Button14.Enabled = False
                Button11.Enabled = False
                Button13.Enabled = True
            Else
                Button14.Enabled = True
                Button11.Enabled = True
                Button13.Enabled = False
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the pair's row without checking the count and resets the count to 0 and the buttons
    ''' to add-only. It then shows ldeleted until timedelete ticks.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        CMD.GETCOM("delete from EMP_VACANCIES where dept='" & SqlEscape(ComboBox4.SelectedItem) & "' and position= '" & SqlEscape(ComboBox3.SelectedItem) & "'")
        TextBox15.Text = 0

        If Val(TextBox15.Text) <= 0 Then
            Button14.Enabled = False
            Button11.Enabled = False
            Button13.Enabled = True

        Else
            Button11.Enabled = True
            Button14.Enabled = True
            Button13.Enabled = False

        End If

        ldeleted.Visible = True
        timedelete.Enabled = True
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The new count is written from TextBox15 through Val. A count of 0 is stored as is and
        ' deleted the next time the pair is looked up.
        CMD.GETCOM("update EMP_VACANCIES set NO_VACC=" & Val(TextBox15.Text) & " where DEPT='" & SqlEscape(ComboBox4.SelectedItem) & _
                   "' and  POSITION='" & SqlEscape(ComboBox3.SelectedItem) & "'")
        timeupdate.Enabled = True
        lupdated.Visible = True

    End Sub

    Private Sub timeupdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timeupdate.Tick
        lupdated.Visible = False
    End Sub

    Private Sub timedelete_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timedelete.Tick
        ldeleted.Visible = False

    End Sub

    ''' <summary>
    ''' The checks run only when ADNEW is False. Text that is not numeric gets a message but stays
    ''' in the box; only the length is enforced.
    ''' </summary>
    Private Sub MOB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MOB.TextChanged
        If ADNEW = False Then
            Try
                If IsNumeric(MOB.Text) = True Then
                Else
                    MsgBox("invalid entry")
                End If
            Catch ex As Exception

            End Try
            Dim length As Integer
            length = Len(MOB.Text)
            If length <= 10 Then
                ' Val drops leading zeros, so a reverted value can lose them: "0712345678" is kept
                ' as 712345678. acceptedMobile is shared with mo, so the last accepted entry in either
                ' box is the one restored.
                acceptedMobile = Val(MOB.Text)
            Else
                ' Writing back the stored value fires this handler again with the shorter text,
                ' which then passes the length test.
                MOB.Text = acceptedMobile
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like MOB but with a seven-character limit; the inner ADNEW test repeats the outer one.
    ''' </summary>
    Private Sub TEL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEL.TextChanged
        If ADNEW = False Then
            Try
                If IsNumeric(TEL.Text) = True Then
                Else
                    If ADNEW = False Then
                        MsgBox("invalid entry")
                    End If

                End If
            Catch ex As Exception
            End Try
            Dim length As Integer
            Try
                length = Len(TEL.Text)
                ' Seven characters is the limit for a telephone number. Longer text reverts to
                ' acceptedTelephone, which is shared with t6tel.
                If length <= 7 Then
                    acceptedTelephone = Val(TEL.Text)
                Else
                    TEL.Text = acceptedTelephone
                End If
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' SAL only gets the message; its text is never reverted.
    ''' </summary>
    Private Sub SAL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SAL.TextChanged
        If ADNEW = False Then
            Try
                If IsNumeric(SAL.Text) = True Then
                Else
                    MsgBox("invalid entry")
                End If
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' With no Handles clause, this runs only if attached with AddHandler.
    ''' </summary>
    Private Sub t6sal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If IsNumeric(t6sal.Text) = True Then

            Else
                MsgBox("invalid entry")
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same ten-character limit as MOB but always, without the ADNEW test or the
    ''' numeric message.
    ''' </summary>
    Private Sub mo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mo.TextChanged
        Dim length As Integer
        length = Len(mo.Text)
        If length <= 10 Then
            acceptedMobile = Val(mo.Text)
        Else
            mo.Text = acceptedMobile
        End If
    End Sub

    ''' <summary>
    ''' Applies the same seven-character limit as TEL, always, and without the numeric message.
    ''' </summary>
    Private Sub t6tel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t6tel.TextChanged
        Dim length As Integer

        length = Len(t6tel.Text)
        If length <= 7 Then
            acceptedTelephone = Val(t6tel.Text)
        Else

            t6tel.Text = acceptedTelephone
        End If
    End Sub

End Class
