Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first employee query is inside a Try. A failure in any later query, or an empty
    ''' PASSWORD table, raises out of Load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WebBrowser1.Navigate(Application.StartupPath() + "\web\main.htm")

        WebBrowser2.Navigate(Application.StartupPath() + "\web\AB.html")
        ' The tabs stay hidden until Button8 accepts a login.
        TabControl1.Visible = False

        Timer1.Enabled = True
        GETCON()
        Try
            GETCOM("SELECT * FROM PERSONAL_DETAIL")
            For j = 0 To datatab.Rows.Count - 1
                ListBox1.Items.Add(Trim(datatab.Rows(j).Item("empid").ToString))
                ListBox2.Items.Add(Trim(datatab.Rows(j).Item("empid").ToString))
                ListBox5.Items.Add(Trim(datatab.Rows(j).Item("empid").ToString))
                ComboBox2.Items.Add(Trim(datatab.Rows(j).Item("empid").ToString))
                ' ComboBox6, which supplies the emp report's parameter, is filled only here.
                ComboBox6.Items.Add(Trim(datatab.Rows(j).Item("empid").ToString))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The edit boxes start locked; Button2 unlocks them for editing.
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
        GETCOM("SELECT distinct empid FROM emp_attendanc")
        For index = 0 To datatab.Rows.Count - 1
            ListBox3.Items.Add(Trim(datatab.Rows(index).Item("empid").ToString))
            ' ComboBox11 gets the attendance ids because it supplies parameter 1 of the attendance
            ' report.
            ComboBox11.Items.Add(Trim(datatab.Rows(index).Item("empid").ToString))
        Next
        T9NAME.Enabled = False
        T9ovt.Enabled = False

        GETCOM("select * from EMP_APPRAISAL")

        For i = 0 To datatab.Rows.Count - 1

            ListBox4.Items.Add(Trim(datatab.Rows(i).Item("empid").ToString))
            ComboBox12.Items.Add(Trim(datatab.Rows(i).Item("empid").ToString))

        Next
        ' This adds one entry per month, from January through the current month. The year only
        ' makes a valid date; just the abbreviated month name is kept. Example: in the fifth
        ' month, both lists get five entries.
        Dim dt As Date
        ComboBox7.Items.Clear()
        ComboBox15.Items.Clear()
        For c As Integer = 1 To Now.Month
            dt = DateSerial(2011, c, 1)
            ComboBox7.Items.Add(Format(dt, "MMM"))
            ComboBox15.Items.Add(Format(dt, "MMM"))


        Next
        ComboBox10.Items.Clear()
        GETCOM("select distinct month from EMP_attendanc")
        For i = 0 To datatab.Rows.Count - 1
            ComboBox10.Items.Add(Trim(datatab.Rows(i).Item("month").ToString))
        Next
        GETCOM("select * from PASSWORD")
        ' The first PASSWORD row becomes the password that Button4 checks the old value against.
        Me.password = Trim(datatab.Rows(0).Item("PASSWORD").ToString)


    End Sub

    ''' <summary>
    ''' After confirmation, this inserts the new employee, starts the timeadd message chain, then
    ''' stores the photo from path. MAD and MOB are not among the required fields.
    ''' </summary>
    Private Sub ADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADD.Click

        Dim query As String

        Try

            If (MessageBox.Show("Do You Want To Add This Record In Your Database", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then

                If UID.Text = "" Or NAM.Text = "" Or FNAME.Text = "" Or ADDE.Text = "" Or AGE.Text = "" Or TEL.Text = "" Then

                    MsgBox("Field should not be empty", vbInformation, "Message")
                Else
                    query = "insert into PERSONAL_DETAIL values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12)"
                    ' The thirteen values must follow the table's column order because the insert
                    ' has no column list. ToUpper on an empty combo selection throws, which lands
                    ' in the Catch.
                    GETCOM(query, UID.Text, NAM.Text.ToUpper, FNAME.Text.ToUpper, ADDE.Text.ToUpper, MAD.Text.ToUpper, AGE.Text, TEL.Text, MOB.Text, DateTimePicker1.Value, DateTimePicker2.Value, ComboBox1.SelectedItem.ToUpper, ComboBox5.SelectedItem.ToUpper(), SAL.Text)
                    timeadd.Enabled = True
                    connect()
                    ' The photo is read after the detail insert. If reading path fails, the Catch
                    ' runs with the employee row already written.
                    Dim mystream As New FileStream(path, FileMode.Open, FileAccess.Read)
                    Dim br As New BinaryReader(mystream)
                    data = br.ReadBytes(mystream.Length)
                    br.Close()
                    qry = "insert into imgtable values(@p0,@p1,@img)"
                    imag(qry, UID.Text, NAM.Text)
                    con.Close()
                End If

            End If
        Catch ex As Exception
            ' Every failure clears UID, so IDGENERATE must run again before the next add.
            UID.Clear()
            MsgBox(ex.Message())
        End Try

        ' The refresh is outside the Try and runs whatever happened above.
        GETCOM("SELECT * FROM PERSONAL_DETAIL")

        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ComboBox2.Items.Clear()
        ListBox5.Items.Clear()
        For i = 0 To datatab.Rows.Count - 1
            ListBox1.Items.Add(Trim(datatab.Rows(i).Item("empid").ToString))
            ListBox2.Items.Add(Trim(datatab.Rows(i).Item("empid").ToString))
            ListBox5.Items.Add(Trim(datatab.Rows(i).Item("empid").ToString))
            ComboBox2.Items.Add(Trim(datatab.Rows(i).Item("empid").ToString))
        Next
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
    End Sub

    ''' <summary>
    ''' Age is the year difference minus one if this year's birthday has not yet come. Example: a
    ''' person born on the 20th of the current month, checked on the 10th, with a year difference of
    ''' 34, gets 33.
    ''' </summary>
    Private Sub DateTimePicker1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.TextChanged, DateTimePicker1.ValueChanged


        Dim bday As Date = DateTimePicker1.Value
        Dim years As Integer = Today.Year - bday.Year
        If Today.Month < bday.Month Then
            years -= 1
        End If
        If Today.Month = bday.Month And Today.Day < bday.Day Then
            years -= 1
        End If
        ' AGE is written only while the picker's check box is ticked.
        If DateTimePicker1.Checked = True Then
            AGE.Text = years
        End If
    End Sub

    Private Sub DateTimePicker1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DateTimePicker1.Validating
        ' Val of an empty AGE is 0, so focus cannot leave the picker until an age of at least 18
        ' is shown.
        If Val(AGE.Text) < 18 Then
            MsgBox("Age should be minimum 18 yrs")
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' The id prefix is the first two letters of the name plus the first two of ComboBox1's item,
    ''' in upper case. Example: name "ABCD" with "XYZ" gives "ABXY". If that id exists, the next
    ''' candidates are "ABXY0", then "ABXY1", and so on. A name shorter than two characters throws,
    ''' and the error is shown as a message.
    ''' </summary>
    Private Sub IDGENERATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDGENERATE.Click

        GETCOM("select * from personal_detail")
        Dim f As Boolean
        If NAM.Text = "" Or FNAME.Text = "" Or ADDE.Text = "" Or MAD.Text = "" Or AGE.Text = "" Or TEL.Text = "" Or MOB.Text = "" Or ComboBox1.SelectedItem = "SELECT ONE" Or ComboBox5.SelectedItem = "SELECT ONE" Then
            MsgBox("FILL THE DATA THEN CREATE ID", MsgBoxStyle.Information, "Message")
        Else
            Try
                f = False
                Dim str(datatab.Rows.Count) As String
                ' newId and idNumber persist between clicks. The counter resets only when the
                ' prefix changes, so repeated clicks continue from the last number.
                If Not newId.StartsWith((NAM.Text(0) & NAM.Text(1) & ComboBox1.SelectedItem(0) & ComboBox1.SelectedItem(1)).ToUpper) Then

                    newId = (NAM.Text(0) & NAM.Text(1) & ComboBox1.SelectedItem(0) & ComboBox1.SelectedItem(1))
                    newId = newId.ToUpper
                    idNumber = 0
                End If

                idPrefix = (NAM.Text(0) & NAM.Text(1) & ComboBox1.SelectedItem(0) & ComboBox1.SelectedItem(1))
                idPrefix = idPrefix.ToUpper
                For i = 0 To datatab.Rows.Count - 1


                    str(i) = Trim(datatab.Rows(i).Item("empid").ToString)
                Next


                ' The loop repeats until the current candidate matches no existing id.
                Do Until f = True
                    For i = 0 To datatab.Rows.Count - 1

                        If newId = str(i) Then
                            f = True
                        End If
                    Next
                    If f = True Then


                        newId = idPrefix + idNumber.ToString()

                        idNumber = idNumber + 1

                        f = False
                    Else

                        f = True
                    End If
                Loop
                UID.Text = newId
            Catch ex As Exception

                MsgBox(ex.Message, MsgBoxStyle.Information, "hrms")
            End Try
        End If

    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub TabPage6_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.GotFocus

    End Sub

    ''' <summary>
    ''' This loads the record into the boxes and mirrors it into the labels. action is cleared so
    ''' Button3 does nothing until Button2 or Button16 arms it. photoPicked is cleared so an earlier
    ''' pick cannot be saved to this record.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        GETCOM("Select * from personal_detail where empid='" & ListBox1.SelectedItem & "'")
        If datatab.Rows.Count = 0 Then Exit Sub
        t6name.Text = Trim(datatab.Rows(0).Item("name").ToString)
        lname.Text = t6name.Text
        fnam.Text = Trim(datatab.Rows(0).Item("fname").ToString)
        lfname.Text = fnam.Text
        padd.Text = Trim(datatab.Rows(0).Item("address").ToString)
        lpad.Text = padd.Text
        ladd.Text = Trim(datatab.Rows(0).Item("madd").ToString)
        llad.Text = ladd.Text
        ag.Text = Trim(datatab.Rows(0).Item("age").ToString)
        lag.Text = ag.Text
        t6tel.Text = Trim(datatab.Rows(0).Item("telephone").ToString)
        ltel.Text = t6tel.Text
        mo.Text = Trim(datatab.Rows(0).Item("mobno").ToString)
        lmo.Text = mo.Text
        ComboBox9.Text = Trim(datatab.Rows(0).Item("dept").ToString)
        ldept.Text = ComboBox9.Text
        ComboBox8.Text = Trim(datatab.Rows(0).Item("degianation").ToString)
        ldes.Text = ComboBox8.Text
        t6sal.Text = Trim(datatab.Rows(0).Item("salary").ToString)
        lsal.Text = t6sal.Text
        ' The stored dates are converted from text with CDate, so that text must parse as a date.
        dob.Value = CDate(Trim(datatab.Rows(0).Item("dob").ToString))
        ldob.Text = dob.Text
        doj.Value = CDate(Trim(datatab.Rows(0).Item("hiredate").ToString))
        lhir.Text = doj.Value
        lname.Visible = True
        ldept.Visible = True
        ldes.Visible = True
        lmo.Visible = True
        lfname.Visible = True
        llad.Visible = True
        lpad.Visible = True
        lsal.Visible = True
        ltel.Visible = True
        Button3.Enabled = False
        PictureBox2.Enabled = False
        action = ""
        photoPicked = False

        connect()
        qry = "select * from imgtable where id='" & ListBox1.SelectedItem & "'"
        imagread(qry)
        PictureBox2.Image = img
        con.Close()
    End Sub


    ''' <summary>
    ''' This enters edit mode by hiding the labels and unlocking the boxes. doj and ag are not
    ''' unlocked and keep their loaded values. Setting action to "e" makes Button3 save.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        lname.Visible = False
        ldept.Visible = False
        ldes.Visible = False
        lmo.Visible = False
        lfname.Visible = False
        llad.Visible = False
        lpad.Visible = False
        lsal.Visible = False
        ltel.Visible = False
        t6name.Enabled = True
        fnam.Enabled = True
        ladd.Enabled = True
        padd.Enabled = True
        dob.Enabled = True
        t6tel.Enabled = True
        mo.Enabled = True
        ComboBox8.Enabled = True
        ComboBox9.Enabled = True
        t6sal.Enabled = True
        PictureBox2.Enabled = True
        action = "e"
        Button3.Enabled = True
    End Sub
End Class
