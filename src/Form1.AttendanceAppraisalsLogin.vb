Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button3 commits whatever the `action` field holds. Button2 sets it to "e" to save an edit,
    ''' and Button16 sets it to "d" to delete. Each ListBox1 selection resets it to "", and with ""
    ''' or any other value a click does nothing. Both branches act on the id selected in ListBox1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If action = "e" Then
            ' The values are passed in the same order as @p0 to @p12, with the ListBox1 id last to
            ' fill the WHERE clause. Reordering the arguments would write fields into the wrong
            ' columns.
            CMD.GETCOM("update personal_detail set name=@p0,fname=@p1,address=@p2,madd=@p3,age=@p4,telephone=@p5,mobno=@p6,dob=@p7,hiredate=@p8,dept=@p9,degianation=@p10,salary=@p11 where empid=@p12", t6name.Text, fnam.Text, padd.Text, ladd.Text, ag.Text, t6tel.Text, mo.Text, dob.Value, doj.Value, ComboBox9.SelectedItem, ComboBox8.SelectedItem, t6sal.Text, ListBox1.SelectedItem)
            ' This locks the boxes again after saving, returning the tab to the read-only state
            ' that Form1_Load and ADD_Click also set.
            t6name.Enabled = False
            fnam.Enabled = False
            ladd.Enabled = False
            padd.Enabled = False
            dob.Enabled = False
            doj.Enabled = False
            ag.Enabled = False
            t6tel.Enabled = False
            mo.Enabled = False
            ComboBox8.Enabled = False
            ComboBox9.Enabled = False
            t6sal.Enabled = False

            ' This brings back the summary labels that Button2 hid when editing began.
            lname.Visible = True
            ldept.Visible = True
            ldes.Visible = True
            lmo.Visible = True
            lfname.Visible = True
            llad.Visible = True
            lpad.Visible = True
            lsal.Visible = True
            ltel.Visible = False

            ' Button3 stays disabled until Button2 or Button16 arms it again, so a second click
            ' cannot repeat the update.
            Button3.Enabled = False
            ' photoPicked is set only by a successful load in PictureBox2_Click, and each ListBox1
            ' selection clears it. The picture row is therefore replaced only when a new photo was
            ' chosen for this record. The old row is deleted and a new one inserted, on separate
            ' connections.
            If photoPicked = True Then
                acc.connect()
                qry = "delete from imgtable where id='" & ListBox1.SelectedItem & "'"
                acc.del(qry)
                acc.con.Close()

                acc.connect()
                MsgBox(path)
                ' path is the shared field holding the last file picked in PictureBox2_Click or
                ' PictureBox1_Click. The file's length is converted to Integer so that ReadBytes
                ' reads the whole file in one call.
                Dim fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                Dim br As New System.IO.BinaryReader(fs)
                acc.data = br.ReadBytes(CType(fs.Length, Integer))
                br.Close()

                qry = "insert into imgtable values(@p0,@p1,@img)"
                ' The bytes are not passed as an argument. acc.data is assigned just above, before
                ' acc.imag runs the insert, and ADD_Click follows the same order.
                acc.imag(qry, ListBox1.SelectedItem, t6name.Text)
                acc.con.Close()
            End If
        ElseIf action = "d" Then
            ' Only the personal_detail row and the picture row for the id are deleted here.
            ' Attendance and appraisal rows are left, which is why ListBox3 and ListBox4 are
            ' reloaded from their own tables below.
            CMD.GETCOM("delete from personal_detail where empid='" & ListBox1.SelectedItem & "'")
            acc.connect()
            qry = "delete from imgtable where id='" & ListBox1.SelectedItem & "'"
            acc.del(qry)
            acc.con.Close()

            ' Both the summary labels and the edit boxes are emptied so nothing of the deleted
            ' record stays on screen. The two combo boxes go back to their "SELECT ONE"
            ' placeholder.
            lname.Text = ""
            ldept.Text = ""
            ldes.Text = ""
            lmo.Text = ""
            lfname.Text = ""
            llad.Text = ""
            lpad.Text = ""
            lsal.Text = ""
            lag.Text = ""
            ltel.Text = ""
            lhir.Text = ""
            ldob.Text = ""

            t6name.Text = ""
            fnam.Text = ""
            ladd.Text = ""
            padd.Text = ""
            ag.Text = ""
            t6tel.Text = ""
            mo.Text = ""
            ComboBox8.Text = "SELECT ONE"
            ComboBox9.Text = "SELECT ONE"
            t6sal.Text = ""
            Button3.Enabled = False


            ' Each list is cleared before refilling, so ids are not duplicated and the deleted id
            ' disappears from all four.
            CMD.GETCOM("SELECT * FROM PERSONAL_DETAIL")
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            ComboBox2.Items.Clear()
            ListBox5.Items.Clear()
            Dim x As Integer

            For x = 0 To CMD.datatab.Rows.Count - 1
                ListBox1.Items.Add(Trim(CMD.datatab.Rows(x).Item("empid").ToString))
                ListBox2.Items.Add(Trim(CMD.datatab.Rows(x).Item("empid").ToString))
                ListBox5.Items.Add(Trim(CMD.datatab.Rows(x).Item("empid").ToString))
                ComboBox2.Items.Add(Trim(CMD.datatab.Rows(x).Item("empid").ToString))
            Next

            ' distinct gives one entry per employee, however many attendance days each has.
            CMD.GETCOM("SELECT distinct empid FROM emp_attendanc")
            ListBox3.Items.Clear()
            Dim i As Integer

            For i = 0 To CMD.datatab.Rows.Count - 1
                ListBox3.Items.Add(Trim(CMD.datatab.Rows(i).Item("empid").ToString))
            Next

            ListBox4.Items.Clear()
            Dim y As Integer
            ' Unlike ListBox3, ListBox4 gets one entry per appraisal row.
            CMD.GETCOM("select * from EMP_APPRAISAL")
            For y = 0 To CMD.datatab.Rows.Count - 1
                ListBox4.Items.Add(Trim(CMD.datatab.Rows(y).Item("empid").ToString))

            Next


        End If
    End Sub

    ''' <summary>
    ''' Selecting an id shows its name, department and designation, then searches for an attendance
    ''' row for that id on the DateTimePicker5 date. If the id has no personal_detail row, the
    ''' handler exits and the previous values stay.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        CMD.GETCOM("Select * from personal_detail where empid='" & ListBox2.SelectedItem & "'")
        If CMD.datatab.Rows.Count = 0 Then Exit Sub

        t8name.Text = Trim(CMD.datatab.Rows(0).Item("name").ToString)
        t8dept.Text = Trim(CMD.datatab.Rows(0).Item("dept").ToString)
        t8des.Text = Trim(CMD.datatab.Rows(0).Item("degianation").ToString)

        ' All attendance rows are fetched, and the filtering by id and date happens in the loop
        ' below rather than in SQL.
        CMD.GETCOM("select * from emp_ATTENDANC")

        Dim i As Integer
        Dim STATUS1 As String
        For i = 0 To CMD.datatab.Rows.Count - 1
            ' The date test compares a Date with the trimmed text of dat, which VB converts to
            ' Date. The two must be equal as full values, time of day included.
            If ListBox2.SelectedItem = Trim(CMD.datatab.Rows(i).Item("empid").ToString) _
              And DateTimePicker5.Value = Trim(CMD.datatab.Rows(i).Item("dat").ToString) Then
                STATUS1 = Trim(CMD.datatab.Rows(i).Item("ATTENDANC").ToString)
                ' In a single-line If, every colon-separated statement after Else belongs to the
                ' Else branch. Any stored value other than "P" therefore shows as absent with
                ' status "A".
                If STATUS1 = "P" Then RadioButton1.Checked = True : status.Text = STATUS1 Else RadioButton2.Checked = True : status.Text = "A"
                ' A match means attendance is already recorded for that day. Label32 shows, and
                ' Button5 is disabled to block a second insert. GoTo leaves the loop so later rows
                ' cannot re-enable Button5.
                Label32.Visible = True
                Button5.Enabled = False
                GoTo ll1
            Else
                ' Each non-matching row resets these, so the final state depends only on whether a
                ' match was found. With no attendance rows at all, the loop never runs and Label32
                ' and Button5 keep their previous state.
                Label32.Visible = False
                Button5.Enabled = True

            End If
        Next
' Overtime starts at 0 for each selection; the 0 becomes the text "0". The employee's photo is
' then loaded into PictureBox4.
ll1:    TextBox6.Text = 0
        acc.connect()
        qry = "select * from imgtable where id='" & ListBox2.SelectedItem & "'"
        acc.imagread(qry)
        PictureBox4.Image = acc.img
        acc.con.Close()
    End Sub

    ''' <summary>
    ''' This fills overtime and name from the id's first attendance row, then counts present and
    ''' absent days in the month chosen in T9MONTH.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Try
            CMD.GETCOM("Select * from emp_attendanc where empid='" & ListBox3.SelectedItem & "'")

            ' Rows(0) throws when the id has no attendance rows, and the Catch then blanks the
            ' outputs.
            T9ovt.Text = Trim(CMD.datatab.Rows(0).Item("overtime").ToString)

            T9NAME.Text = Trim(CMD.datatab.Rows(0).Item("name").ToString)

            Dim presentSql As String
            ' count(*) is aliased as status because the result is read back under that name. The
            ' month test compares text, so the T9MONTH item must match exactly how
            ' to_char(dat,'mon') renders the month. Example: 20 rows marked 'P' in that month give
            ' Label44 the value 20. Rows with values other than 'P' or 'A' are counted in neither
            ' label.
            presentSql = "select count(*) status from emp_attendanc " & _
                    " where to_char(dat,'mon')='" & T9MONTH.SelectedItem & "' and empid='" & ListBox3.SelectedItem & "'" & _
                    " and ATTENDANC='P'"
            CMD.GETCOM(presentSql)
            Label44.Text = Trim(CMD.datatab.Rows(0).Item("status").ToString)


            Dim absentSql As String
            absentSql = "select count(*) status from emp_attendanc " & _
                    " where to_char(dat,'mon')='" & T9MONTH.SelectedItem & "' and empid='" & ListBox3.SelectedItem & "'" & _
                    " and ATTENDANC='A'"
            CMD.GETCOM(absentSql)
            Label88.Text = Trim(CMD.datatab.Rows(0).Item("status").ToString)


        Catch ex As Exception
            ' Any failure, whether no rows or a query error, blanks both counts and the overtime
            ' box.
            Label88.Text = "" : Label44.Text = "" : T9ovt.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Selecting an id for appraisal shows its personal details. If an appraisal row already
    ''' exists, its report is shown, Label67 appears and Button9 is disabled. Otherwise the report
    ''' box is reset to "Good" for a new entry.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        CMD.GETCOM("Select * from personal_detail where empid='" & ComboBox2.SelectedItem & "'")
        If CMD.datatab.Rows.Count = 0 Then Exit Sub

        t10nam.Text = Trim(CMD.datatab.Rows(0).Item("name").ToString)
        t10dept.Text = Trim(CMD.datatab.Rows(0).Item("dept").ToString)
        t10des.Text = Trim(CMD.datatab.Rows(0).Item("degianation").ToString)

        CMD.GETCOM("select empid,APPREREPORT from EMP_APPRAISAL")
        Dim j As Integer
        For j = 0 To CMD.datatab.Rows.Count - 1
            ' This uses the same scan as the ListBox2 handler, where GoTo stops at the first match
            ' so later rows cannot undo it. With an empty appraisal table the loop never runs, and
            ' Label67, Button9 and app keep their previous state.
            If ComboBox2.SelectedItem = Trim(CMD.datatab.Rows(j).Item("empid").ToString) Then
                Label67.Visible = True
                Button9.Enabled = False
                ' Setting app.Text runs app_TextChanged, which updates the counter and
                ' acceptedText. It restores acceptedText instead if the stored report is longer
                ' than max.
                app.Text = Trim(CMD.datatab.Rows(j).Item("APPREREPORT").ToString)
                GoTo p1
            Else
                Label67.Visible = False
                Button9.Enabled = True
                app.Text = "Good"

            End If
        Next
p1:
        acc.connect()
        qry = "select * from imgtable where id='" & ComboBox2.SelectedItem & "'"
        acc.imagread(qry)
        PictureBox6.Image = acc.img
        acc.con.Close()
    End Sub

    ''' <summary>
    ''' This clears the appraisal entry form. Setting app.Text here also runs app_TextChanged, so
    ''' the counter resets to match "Good".
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        t10nam.Clear()
        t10dept.Clear()
        t10des.Clear()
        app.Text = "Good"
        ComboBox2.Text = "Select One"
        Button9.Enabled = True
        Label67.Visible = False
    End Sub

    ''' <summary>
    ''' Text within max is kept: Label49 shows the remaining characters, acceptedText saves the
    ''' text, and ProgressBar1 shows the length. Longer text reverts to acceptedText, and that
    ''' assignment re-enters this handler with the shorter text. Example: if max were 50, a
    ''' 30-character text would show 20. acceptedText is shared with t11app_TextChanged, so it holds
    ''' whichever box last accepted text.
    ''' </summary>
    Private Sub app_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles app.TextChanged
        Dim length As Integer

        length = Len(app.Text)

        If length <= max Then
            Label49.Text = max - length
            acceptedText = app.Text
            ProgressBar1.Value = length
        Else
            app.Text = acceptedText
            length = 101

        End If
    End Sub

    ''' <summary>
    ''' After confirmation, this inserts an appraisal for the ComboBox2 id. ListBox4 is then
    ''' reloaded whether the user answered No, the fields were empty, or the insert threw.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try

            If MessageBox.Show("Do You Want To Add This Record In Your Database", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If ComboBox2.Text = "" Or t10nam.Text = "" Or t10dept.Text = "" Or t10des.Text = "" _
                    Or app.Text = "" Then

                    MsgBox("Field should not be empty", MsgBoxStyle.Information, "Message")
                Else
                    ' With no column list, the five values must follow the table's column order:
                    ' id, name, designation, department, report.
                    CMD.GETCOM("insert into EMP_APPRAISAL values(@p0,@p1,@p2,@p3,@p4)", ComboBox2.Text, t10nam.Text, t10des.Text, t10dept.Text, app.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The refresh sits outside the Try, so it runs on every path.
        ListBox4.Items.Clear()
        Dim i As Integer
        CMD.GETCOM("select * from EMP_APPRAISAL")
        For i = 0 To CMD.datatab.Rows.Count - 1
            ListBox4.Items.Add(Trim(CMD.datatab.Rows(i).Item("empid").ToString))

        Next
    End Sub

    ''' <summary>
    ''' This shows the stored appraisal for the chosen id, copying name, designation and department
    ''' into the labels beside the boxes.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        CMD.GETCOM("select * from EMP_APPRAISAL where empid='" & ListBox4.SelectedItem & "'")
        If CMD.datatab.Rows.Count = 0 Then Exit Sub
        t11name.Text = Trim(CMD.datatab.Rows(0).Item("name").ToString)
        Label95.Text = t11name.Text
        t11des.Text = Trim(CMD.datatab.Rows(0).Item("DESIGNATION").ToString)
        Label96.Text = t11des.Text
        t11app.Text = Trim(CMD.datatab.Rows(0).Item("APPREREPORT").ToString)
        t11dept.Text = Trim(CMD.datatab.Rows(0).Item("DEPT").ToString)
        Label22.Text = t11dept.Text
        ' These are hidden after t11app.Text is set, because that assignment runs
        ' t11app_TextChanged, which shows them. Hiding them earlier would leave them visible after
        ' every selection.
        Label69.Visible = False
        Label70.Visible = False
        Label71.Visible = False

        acc.connect()
        qry = "select * from imgtable where id='" & ListBox4.SelectedItem & "'"
        acc.imagread(qry)
        PictureBox5.Image = acc.img
        acc.con.Close()
    End Sub

    ''' <summary>
    ''' This saves the edited report for the ListBox4 id, then hides the labels that
    ''' t11app_TextChanged showed while editing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CMD.GETCOM("update EMP_APPRAISAL set APPREREPORT=@p0 where empid=@p1", t11app.Text, ListBox4.SelectedItem)
        Label69.Visible = False
        Label70.Visible = False
        Label71.Visible = False
    End Sub

    ''' <summary>
    ''' Every change shows Label69 to Label71, including changes made by code. Label70 counts the
    ''' characters left against the same max and acceptedText used by app_TextChanged.
    ''' </summary>
    Private Sub t11app_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t11app.TextChanged
        Dim length As Integer
        Label69.Visible = True
        Label70.Visible = True
        Label71.Visible = True
        length = Len(t11app.Text)
        If length <= max Then
            Label70.Text = max - length
            acceptedText = t11app.Text
            ProgressBar2.Value = length
        Else
            t11app.Text = acceptedText
            length = 101
        End If
    End Sub

    ''' <summary>
    ''' Timer1 is started in Form1_Load, so the title shows the current time from then on.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Text = "Human Resource Management System                                      " & TimeOfDay

    End Sub

    ''' <summary>
    ''' ADNEW is True while the boxes are cleared because TEL_Validating and MOB_Validating check
    ''' only when it is False. This keeps the reset from triggering their messages. newId is emptied
    ''' so IDGENERATE starts a fresh prefix and counter.
    ''' </summary>
    Private Sub ADDNEW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDNEW.Click
        ADNEW = True
        UID.Clear()
        newId = ""
        NAM.Clear()
        FNAME.Clear()
        ADDE.Clear()
        MAD.Clear()
        TEL.Clear()
        MOB.Clear()
        ComboBox1.Text = "SELECT ONE"
        ComboBox5.Text = "SELECT ONE"
        SAL.Clear()

        ADNEW = False
        PictureBox1.ImageLocation = Application.StartupPath & "\IMAGE\CLICK.JPG"
    End Sub

    ''' <summary>
    ''' The typed pair is compared with every row of the password table, and any match hides the
    ''' login group and shows the tabs. ROWNO is -1 for an empty table, so the loop does not run and
    ''' the message appears.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            Dim FLAG As Boolean = False
            Dim ROWINDEX As Integer

            CMD.GETCOM("select * from password")
            ROWNO = CMD.datatab.Rows.Count - 1
            Dim UNAME, PWORD As String
            For ROWINDEX = 0 To ROWNO
                UNAME = Trim(CMD.datatab.Rows(ROWINDEX).Item("username").ToString)
                PWORD = Trim(CMD.datatab.Rows(ROWINDEX).Item("password").ToString)
                ' Only the stored values are trimmed, so typed text with extra spaces does not
                ' match.
                If TextBox1.Text = UNAME And TextBox2.Text = PWORD Then
                    FLAG = True
                    GroupBox10.Visible = False
                    TabControl1.Visible = True
                End If
            Next
            If FLAG = False Then
                MsgBox("invalid user name or password")
                ' The placeholder text is restored; the MouseClick handlers below clear it when
                ' the box is clicked.
                TextBox1.Text = "Username Name"
                TextBox2.Text = "password"
                TextBox1.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseClick
        TextBox2.Clear()
    End Sub

    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        TextBox1.Clear()
    End Sub

    ''' <summary>
    ''' Validating is not cancelled here; text over 10 characters is emptied instead.
    ''' </summary>
    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        If Len(TextBox1.Text) > 10 Then
            MsgBox("username should be of maximum 10 characters")
            TextBox1.Text = ""
            TextBox1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The password box has the same 10-character limit as the username box.
    ''' </summary>
    Private Sub TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox2.Validating
        If Len(TextBox2.Text) > 10 Then
            MsgBox("username should be of maximum 10 characters")
            TextBox2.Text = ""
            TextBox2.Focus()

        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' This only arms the delete; the record is removed when Button3 is clicked.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        action = "d"
        Button3.Enabled = True
        Button3.Focus()
    End Sub

    ''' <summary>
    ''' Each selection builds a new emp report, with the chosen id as parameter 0.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Dim RPT As New emp
        RPT.SetParameterValue(0, ComboBox6.SelectedItem)
        CrystalReportViewer1.ReportSource = RPT
    End Sub

    ''' <summary>
    ''' status holds the value Button5 inserts: "P" when RadioButton1 is checked, otherwise "A".
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            status.Text = "P"
        Else
            status.Text = "A"
        End If
    End Sub

    ''' <summary>
    ''' This inserts one attendance row for the ListBox2 id on the DateTimePicker5 date. Val turns
    ''' the overtime text into a number, so "2.5h" gives 2.5 and text with no leading number gives
    ''' 0. ListBox3 is reloaded afterwards on every path.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim query As String

            If MessageBox.Show("Do You Want To Add This Record In Your Database", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If t8name.Text = "" Or t8dept.Text = "" Or t8des.Text = "" Then
                    MsgBox("Field should not be empty", MsgBoxStyle.Information, "Message")
                Else
                    query = "insert into EMP_ATTENDANC(EMPID,NAME,DAT,ATTENDANC,OVERTIME) " & _
                    "values(@p0,@p1,@p2,@p3,@p4)"
                    CMD.GETCOM(query, ListBox2.Text, t8name.Text, DateTimePicker5.Value, status.Text.ToUpper, Val(TextBox6.Text))

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ListBox3.Items.Clear()
        Dim x As Integer
        CMD.GETCOM("SELECT distinct empid FROM emp_attendanc")
        For x = 0 To CMD.datatab.Rows.Count - 1
            ListBox3.Items.Add(Trim(CMD.datatab.Rows(x).Item("empid").ToString))
        Next
    End Sub

End Class
