Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.NAM = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.TEL = New System.Windows.Forms.TextBox
        Me.AGE = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SAL = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label14 = New System.Windows.Forms.Label
        Me.ADDE = New System.Windows.Forms.TextBox
        Me.UID = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.IDGENERATE = New System.Windows.Forms.Button
        Me.FNAME = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.MAD = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.MOB = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ADDNEW = New System.Windows.Forms.Button
        Me.ADD = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label84 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lag = New System.Windows.Forms.Label
        Me.ldob = New System.Windows.Forms.Label
        Me.lhir = New System.Windows.Forms.Label
        Me.lsal = New System.Windows.Forms.Label
        Me.ltel = New System.Windows.Forms.Label
        Me.lmo = New System.Windows.Forms.Label
        Me.ldes = New System.Windows.Forms.Label
        Me.llad = New System.Windows.Forms.Label
        Me.lpad = New System.Windows.Forms.Label
        Me.ldept = New System.Windows.Forms.Label
        Me.lfname = New System.Windows.Forms.Label
        Me.lname = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.doj = New System.Windows.Forms.DateTimePicker
        Me.dob = New System.Windows.Forms.DateTimePicker
        Me.fnam = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.t6sal = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.t6tel = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.mo = New System.Windows.Forms.TextBox
        Me.t6name = New System.Windows.Forms.TextBox
        Me.ag = New System.Windows.Forms.TextBox
        Me.padd = New System.Windows.Forms.TextBox
        Me.ladd = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label32 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.t8name = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.t8dept = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.t8des = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.status = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.T9MONTH = New System.Windows.Forms.ComboBox
        Me.T9NAME = New System.Windows.Forms.TextBox
        Me.T9ovt = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl7 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label91 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.lpname = New System.Windows.Forms.Label
        Me.lpsal = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.lpdep = New System.Windows.Forms.Label
        Me.lpdes = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.CrystalReportViewer3 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.t10nam = New System.Windows.Forms.TextBox
        Me.app = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.t10des = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.t10dept = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.t11des = New System.Windows.Forms.TextBox
        Me.t11app = New System.Windows.Forms.TextBox
        Me.t11dept = New System.Windows.Forms.TextBox
        Me.t11name = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.ldeleted = New System.Windows.Forms.Label
        Me.lupdated = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label85 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.CrystalReportViewer2 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Label97 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.CrystalReportViewer4 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.Label98 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.CrystalReportViewer6 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TabControl6 = New System.Windows.Forms.TabControl
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.timeupdate = New System.Windows.Forms.Timer(Me.components)
        Me.timedelete = New System.Windows.Forms.Timer(Me.components)
        Me.timeadd = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(869, 556)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(861, 528)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Emp_Records"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(851, 518)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleRole = System.Windows.Forms.AccessibleRole.Alert
        Me.TabPage5.BackColor = System.Drawing.Color.Beige
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.ADDNEW)
        Me.TabPage5.Controls.Add(Me.ADD)
        Me.TabPage5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(843, 490)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Add_Employee"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Gainsboro
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Maroon
        Me.Label93.Location = New System.Drawing.Point(218, 452)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(13, 18)
        Me.Label93.TabIndex = 322
        Me.Label93.Text = " "
        Me.Label93.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.NAM)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TEL)
        Me.GroupBox1.Controls.Add(Me.AGE)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SAL)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.ADDE)
        Me.GroupBox1.Controls.Add(Me.UID)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.IDGENERATE)
        Me.GroupBox1.Controls.Add(Me.FNAME)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.MAD)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.MOB)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(61, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 324)
        Me.GroupBox1.TabIndex = 320
        Me.GroupBox1.TabStop = False
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.BurlyWood
        Me.ComboBox5.DisplayMember = "SELECT ONE"
        Me.ComboBox5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"MANAGER", "SALSEMAN", "ACCOUNTANT", "CLERCK"})
        Me.ComboBox5.Location = New System.Drawing.Point(517, 242)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(163, 23)
        Me.ComboBox5.TabIndex = 322
        Me.ComboBox5.Text = "SELECT ONE"
        Me.ComboBox5.ValueMember = "SELECT ONE"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.BurlyWood
        Me.ComboBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"COMPUTER", "SALSE", "PURCHASE", "MANUFACTURING"})
        Me.ComboBox1.Location = New System.Drawing.Point(518, 200)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 23)
        Me.ComboBox1.TabIndex = 317
        Me.ComboBox1.Text = "SELECT ONE"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(403, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(179, 24)
        Me.Label10.TabIndex = 316
        Me.Label10.Text = "Employee's Photo"
        '
        'NAM
        '
        Me.NAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NAM.BackColor = System.Drawing.Color.BurlyWood
        Me.NAM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NAM.Location = New System.Drawing.Point(185, 78)
        Me.NAM.Name = "NAM"
        Me.NAM.Size = New System.Drawing.Size(181, 22)
        Me.NAM.TabIndex = 287
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 293
        Me.Label1.Text = "Employee Id"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 294
        Me.Label2.Text = "Name"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateTimePicker2.CustomFormat = "1/08/2010"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(185, 279)
        Me.DateTimePicker2.MaxDate = New Date(2011, 3, 21, 17, 53, 22, 0)
        Me.DateTimePicker2.MinDate = New Date(2011, 3, 21, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(181, 22)
        Me.DateTimePicker2.TabIndex = 311
        Me.DateTimePicker2.Value = New Date(2011, 3, 21, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 295
        Me.Label3.Text = "Father's Name"
        '
        'TEL
        '
        Me.TEL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEL.BackColor = System.Drawing.Color.BurlyWood
        Me.TEL.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL.Location = New System.Drawing.Point(517, 133)
        Me.TEL.Name = "TEL"
        Me.TEL.Size = New System.Drawing.Size(163, 22)
        Me.TEL.TabIndex = 292
        '
        'AGE
        '
        Me.AGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AGE.BackColor = System.Drawing.Color.Bisque
        Me.AGE.Enabled = False
        Me.AGE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGE.Location = New System.Drawing.Point(517, 95)
        Me.AGE.Name = "AGE"
        Me.AGE.Size = New System.Drawing.Size(47, 22)
        Me.AGE.TabIndex = 291
        Me.AGE.Text = "20"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 297
        Me.Label5.Text = "Local Address"
        '
        'SAL
        '
        Me.SAL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SAL.BackColor = System.Drawing.Color.BurlyWood
        Me.SAL.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SAL.Location = New System.Drawing.Point(517, 282)
        Me.SAL.Name = "SAL"
        Me.SAL.Size = New System.Drawing.Size(97, 22)
        Me.SAL.TabIndex = 302
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateTimePicker1.CustomFormat = ""
        Me.DateTimePicker1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(185, 244)
        Me.DateTimePicker1.MaxDate = New Date(1999, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1950, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(181, 22)
        Me.DateTimePicker1.TabIndex = 310
        Me.DateTimePicker1.Value = New Date(1990, 12, 31, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(406, 209)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 307
        Me.Label14.Text = "Department"
        '
        'ADDE
        '
        Me.ADDE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ADDE.BackColor = System.Drawing.Color.BurlyWood
        Me.ADDE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADDE.Location = New System.Drawing.Point(185, 145)
        Me.ADDE.Multiline = True
        Me.ADDE.Name = "ADDE"
        Me.ADDE.Size = New System.Drawing.Size(181, 52)
        Me.ADDE.TabIndex = 289
        '
        'UID
        '
        Me.UID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UID.BackColor = System.Drawing.Color.Bisque
        Me.UID.Enabled = False
        Me.UID.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UID.Location = New System.Drawing.Point(185, 46)
        Me.UID.Name = "UID"
        Me.UID.Size = New System.Drawing.Size(92, 22)
        Me.UID.TabIndex = 286
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 296
        Me.Label4.Text = "Permanent Address"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 244)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 304
        Me.Label11.Text = "Date Of Birth"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(406, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 298
        Me.Label6.Text = "Age"
        '
        'IDGENERATE
        '
        Me.IDGENERATE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IDGENERATE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDGENERATE.Location = New System.Drawing.Point(291, 46)
        Me.IDGENERATE.Name = "IDGENERATE"
        Me.IDGENERATE.Size = New System.Drawing.Size(75, 23)
        Me.IDGENERATE.TabIndex = 313
        Me.IDGENERATE.Text = "GENARATE"
        Me.IDGENERATE.UseVisualStyleBackColor = True
        '
        'FNAME
        '
        Me.FNAME.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FNAME.BackColor = System.Drawing.Color.BurlyWood
        Me.FNAME.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FNAME.Location = New System.Drawing.Point(185, 114)
        Me.FNAME.Name = "FNAME"
        Me.FNAME.Size = New System.Drawing.Size(181, 22)
        Me.FNAME.TabIndex = 288
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(406, 133)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 299
        Me.Label7.Text = "Tel No"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(406, 285)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 16)
        Me.Label15.TabIndex = 308
        Me.Label15.Text = "Basic Salary"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(18, 282)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 305
        Me.Label12.Text = "Date Of Joining"
        '
        'MAD
        '
        Me.MAD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MAD.BackColor = System.Drawing.Color.BurlyWood
        Me.MAD.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAD.Location = New System.Drawing.Point(185, 203)
        Me.MAD.Multiline = True
        Me.MAD.Name = "MAD"
        Me.MAD.Size = New System.Drawing.Size(181, 35)
        Me.MAD.TabIndex = 290
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(406, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 303
        Me.Label9.Text = "Mobile No."
        '
        'MOB
        '
        Me.MOB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MOB.BackColor = System.Drawing.Color.BurlyWood
        Me.MOB.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOB.Location = New System.Drawing.Point(517, 170)
        Me.MOB.Name = "MOB"
        Me.MOB.Size = New System.Drawing.Size(163, 22)
        Me.MOB.TabIndex = 300
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(406, 247)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 306
        Me.Label13.Text = "Designation"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.CLICK
        Me.PictureBox1.Location = New System.Drawing.Point(595, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 314
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(227, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(438, 33)
        Me.Label8.TabIndex = 321
        Me.Label8.Text = "Fill Meaningfull Information....."
        '
        'ADDNEW
        '
        Me.ADDNEW.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ADDNEW.Location = New System.Drawing.Point(624, 398)
        Me.ADDNEW.Name = "ADDNEW"
        Me.ADDNEW.Size = New System.Drawing.Size(91, 23)
        Me.ADDNEW.TabIndex = 319
        Me.ADDNEW.Text = "ADD NEW"
        Me.ADDNEW.UseVisualStyleBackColor = True
        '
        'ADD
        '
        Me.ADD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ADD.Location = New System.Drawing.Point(457, 398)
        Me.ADD.Name = "ADD"
        Me.ADD.Size = New System.Drawing.Size(75, 23)
        Me.ADD.TabIndex = 317
        Me.ADD.Text = "ADD"
        Me.ADD.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.Label84)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button3)
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(843, 490)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "View Employee Detail"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(153, 447)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(228, 15)
        Me.Label84.TabIndex = 42
        Me.Label84.Text = "Select action and Apply you want..."
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(712, 439)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 41
        Me.Button16.Text = "delete"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(512, 439)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 25)
        Me.Button3.TabIndex = 40
        Me.Button3.Text = "Apply"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(609, 438)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.TabIndex = 39
        Me.Button2.Text = "Edit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.ListBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(803, 353)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Emp No For Detail"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lag)
        Me.Panel1.Controls.Add(Me.ldob)
        Me.Panel1.Controls.Add(Me.lhir)
        Me.Panel1.Controls.Add(Me.lsal)
        Me.Panel1.Controls.Add(Me.ltel)
        Me.Panel1.Controls.Add(Me.lmo)
        Me.Panel1.Controls.Add(Me.ldes)
        Me.Panel1.Controls.Add(Me.llad)
        Me.Panel1.Controls.Add(Me.lpad)
        Me.Panel1.Controls.Add(Me.ldept)
        Me.Panel1.Controls.Add(Me.lfname)
        Me.Panel1.Controls.Add(Me.lname)
        Me.Panel1.Controls.Add(Me.ComboBox8)
        Me.Panel1.Controls.Add(Me.ComboBox9)
        Me.Panel1.Controls.Add(Me.doj)
        Me.Panel1.Controls.Add(Me.dob)
        Me.Panel1.Controls.Add(Me.fnam)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.t6sal)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.t6tel)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.mo)
        Me.Panel1.Controls.Add(Me.t6name)
        Me.Panel1.Controls.Add(Me.ag)
        Me.Panel1.Controls.Add(Me.padd)
        Me.Panel1.Controls.Add(Me.ladd)
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(168, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(609, 300)
        Me.Panel1.TabIndex = 42
        '
        'lag
        '
        Me.lag.BackColor = System.Drawing.Color.BurlyWood
        Me.lag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lag.Location = New System.Drawing.Point(391, 73)
        Me.lag.Name = "lag"
        Me.lag.Size = New System.Drawing.Size(75, 24)
        Me.lag.TabIndex = 336
        Me.lag.Text = " "
        '
        'ldob
        '
        Me.ldob.BackColor = System.Drawing.Color.BurlyWood
        Me.ldob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldob.Location = New System.Drawing.Point(391, 259)
        Me.ldob.Name = "ldob"
        Me.ldob.Size = New System.Drawing.Size(146, 24)
        Me.ldob.TabIndex = 335
        Me.ldob.Text = "  "
        '
        'lhir
        '
        Me.lhir.BackColor = System.Drawing.Color.BurlyWood
        Me.lhir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lhir.Location = New System.Drawing.Point(391, 225)
        Me.lhir.Name = "lhir"
        Me.lhir.Size = New System.Drawing.Size(146, 24)
        Me.lhir.TabIndex = 334
        Me.lhir.Text = " "
        '
        'lsal
        '
        Me.lsal.BackColor = System.Drawing.Color.BurlyWood
        Me.lsal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lsal.Location = New System.Drawing.Point(391, 191)
        Me.lsal.Name = "lsal"
        Me.lsal.Size = New System.Drawing.Size(146, 24)
        Me.lsal.TabIndex = 333
        Me.lsal.Text = " "
        '
        'ltel
        '
        Me.ltel.BackColor = System.Drawing.Color.BurlyWood
        Me.ltel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ltel.Location = New System.Drawing.Point(390, 152)
        Me.ltel.Name = "ltel"
        Me.ltel.Size = New System.Drawing.Size(146, 24)
        Me.ltel.TabIndex = 332
        Me.ltel.Text = " "
        '
        'lmo
        '
        Me.lmo.BackColor = System.Drawing.Color.BurlyWood
        Me.lmo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lmo.Location = New System.Drawing.Point(391, 115)
        Me.lmo.Name = "lmo"
        Me.lmo.Size = New System.Drawing.Size(146, 24)
        Me.lmo.TabIndex = 331
        Me.lmo.Text = " "
        '
        'ldes
        '
        Me.ldes.BackColor = System.Drawing.Color.BurlyWood
        Me.ldes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldes.Location = New System.Drawing.Point(141, 262)
        Me.ldes.Name = "ldes"
        Me.ldes.Size = New System.Drawing.Size(142, 24)
        Me.ldes.TabIndex = 330
        Me.ldes.Text = " "
        '
        'llad
        '
        Me.llad.BackColor = System.Drawing.Color.BurlyWood
        Me.llad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.llad.Location = New System.Drawing.Point(141, 152)
        Me.llad.Name = "llad"
        Me.llad.Size = New System.Drawing.Size(142, 49)
        Me.llad.TabIndex = 329
        Me.llad.Text = " "
        '
        'lpad
        '
        Me.lpad.BackColor = System.Drawing.Color.BurlyWood
        Me.lpad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lpad.Location = New System.Drawing.Point(141, 88)
        Me.lpad.Name = "lpad"
        Me.lpad.Size = New System.Drawing.Size(142, 51)
        Me.lpad.TabIndex = 328
        Me.lpad.Text = " "
        '
        'ldept
        '
        Me.ldept.BackColor = System.Drawing.Color.BurlyWood
        Me.ldept.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldept.Location = New System.Drawing.Point(141, 214)
        Me.ldept.Name = "ldept"
        Me.ldept.Size = New System.Drawing.Size(146, 24)
        Me.ldept.TabIndex = 327
        Me.ldept.Text = " "
        '
        'lfname
        '
        Me.lfname.BackColor = System.Drawing.Color.BurlyWood
        Me.lfname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lfname.Location = New System.Drawing.Point(141, 50)
        Me.lfname.Name = "lfname"
        Me.lfname.Size = New System.Drawing.Size(142, 24)
        Me.lfname.TabIndex = 326
        Me.lfname.Text = " "
        '
        'lname
        '
        Me.lname.BackColor = System.Drawing.Color.BurlyWood
        Me.lname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lname.Location = New System.Drawing.Point(141, 11)
        Me.lname.Name = "lname"
        Me.lname.Size = New System.Drawing.Size(142, 24)
        Me.lname.TabIndex = 325
        Me.lname.Text = " "
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.BurlyWood
        Me.ComboBox8.DisplayMember = "SELECT ONE"
        Me.ComboBox8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"MANAGER", "SALSEMAN", "ACCOUNTANT", "CLERCK"})
        Me.ComboBox8.Location = New System.Drawing.Point(141, 262)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(142, 23)
        Me.ComboBox8.TabIndex = 324
        Me.ComboBox8.Text = "SELECT ONE"
        Me.ComboBox8.ValueMember = "SELECT ONE"
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.BurlyWood
        Me.ComboBox9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"COMPUTER", "SALSE", "PURCHASE", "MANUFACTURING"})
        Me.ComboBox9.Location = New System.Drawing.Point(141, 215)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(139, 23)
        Me.ComboBox9.TabIndex = 323
        Me.ComboBox9.Text = "SELECT ONE"
        '
        'doj
        '
        Me.doj.CalendarMonthBackground = System.Drawing.Color.DimGray
        Me.doj.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doj.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.doj.Location = New System.Drawing.Point(390, 225)
        Me.doj.Name = "doj"
        Me.doj.Size = New System.Drawing.Size(147, 25)
        Me.doj.TabIndex = 43
        '
        'dob
        '
        Me.dob.CalendarMonthBackground = System.Drawing.Color.DimGray
        Me.dob.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dob.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dob.Location = New System.Drawing.Point(390, 260)
        Me.dob.Name = "dob"
        Me.dob.Size = New System.Drawing.Size(147, 25)
        Me.dob.TabIndex = 44
        '
        'fnam
        '
        Me.fnam.BackColor = System.Drawing.Color.BurlyWood
        Me.fnam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fnam.Location = New System.Drawing.Point(141, 49)
        Me.fnam.Name = "fnam"
        Me.fnam.Size = New System.Drawing.Size(142, 25)
        Me.fnam.TabIndex = 23
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(305, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 17)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Mob No"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(305, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 17)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Age"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(304, 225)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 17)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Hiredate"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 17)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Name"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(304, 266)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 17)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Dob"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 17)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Father's name"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(11, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 17)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Permanat Address"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(306, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 17)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Employee's Photo"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(11, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 17)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Local Addres"
        '
        't6sal
        '
        Me.t6sal.BackColor = System.Drawing.Color.BurlyWood
        Me.t6sal.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6sal.Location = New System.Drawing.Point(390, 190)
        Me.t6sal.Name = "t6sal"
        Me.t6sal.Size = New System.Drawing.Size(147, 25)
        Me.t6sal.TabIndex = 32
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(11, 215)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 17)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "Department"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Image = My.Resources.Resources.HRM_bottomline
        Me.PictureBox2.Location = New System.Drawing.Point(473, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 100)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(11, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(86, 17)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "Designation"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(305, 190)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 17)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "Salary"
        '
        't6tel
        '
        Me.t6tel.BackColor = System.Drawing.Color.BurlyWood
        Me.t6tel.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6tel.Location = New System.Drawing.Point(390, 152)
        Me.t6tel.Name = "t6tel"
        Me.t6tel.Size = New System.Drawing.Size(147, 25)
        Me.t6tel.TabIndex = 30
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(305, 155)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 17)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "Telephone"
        '
        'mo
        '
        Me.mo.BackColor = System.Drawing.Color.BurlyWood
        Me.mo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mo.Location = New System.Drawing.Point(390, 114)
        Me.mo.Name = "mo"
        Me.mo.Size = New System.Drawing.Size(147, 25)
        Me.mo.TabIndex = 29
        '
        't6name
        '
        Me.t6name.BackColor = System.Drawing.Color.BurlyWood
        Me.t6name.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6name.Location = New System.Drawing.Point(141, 12)
        Me.t6name.Name = "t6name"
        Me.t6name.Size = New System.Drawing.Size(142, 25)
        Me.t6name.TabIndex = 22
        '
        'ag
        '
        Me.ag.BackColor = System.Drawing.Color.BurlyWood
        Me.ag.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag.Location = New System.Drawing.Point(390, 73)
        Me.ag.Name = "ag"
        Me.ag.Size = New System.Drawing.Size(71, 25)
        Me.ag.TabIndex = 28
        '
        'padd
        '
        Me.padd.BackColor = System.Drawing.Color.BurlyWood
        Me.padd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.padd.Location = New System.Drawing.Point(141, 88)
        Me.padd.Multiline = True
        Me.padd.Name = "padd"
        Me.padd.Size = New System.Drawing.Size(142, 52)
        Me.padd.TabIndex = 24
        '
        'ladd
        '
        Me.ladd.BackColor = System.Drawing.Color.BurlyWood
        Me.ladd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ladd.Location = New System.Drawing.Point(141, 152)
        Me.ladd.Multiline = True
        Me.ladd.Name = "ladd"
        Me.ladd.Size = New System.Drawing.Size(142, 49)
        Me.ladd.TabIndex = 25
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(137, 24)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Employee No"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(18, 63)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(109, 258)
        Me.ListBox1.TabIndex = 8
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(259, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(361, 31)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Employee Details................."
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(861, 528)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Emp_Attendance"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(851, 518)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label32)
        Me.TabPage8.Controls.Add(Me.PictureBox3)
        Me.TabPage8.Controls.Add(Me.GroupBox3)
        Me.TabPage8.Controls.Add(Me.Label40)
        Me.TabPage8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(843, 490)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Add_Attendance"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(294, 417)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(154, 15)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Attendence Allready Added"
        Me.Label32.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.ppp
        Me.PictureBox3.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(197, 82)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 26
        Me.PictureBox3.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.ListBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(30, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(780, 287)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select Employee id"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(653, 206)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Add"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = My.Resources.Resources.HRM_bottomline
        Me.PictureBox4.Location = New System.Drawing.Point(653, 29)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(104, 90)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 20
        Me.PictureBox4.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.DateTimePicker5)
        Me.Panel3.Controls.Add(Me.t8name)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.t8dept)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.t8des)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Location = New System.Drawing.Point(127, 29)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(497, 232)
        Me.Panel3.TabIndex = 19
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateTimePicker5.CustomFormat = "1/08/2010"
        Me.DateTimePicker5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker5.Location = New System.Drawing.Point(348, 68)
        Me.DateTimePicker5.MaxDate = New Date(2011, 5, 12, 0, 0, 0, 0)
        Me.DateTimePicker5.MinDate = New Date(2011, 5, 12, 0, 0, 0, 0)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(126, 22)
        Me.DateTimePicker5.TabIndex = 312
        Me.DateTimePicker5.Value = New Date(2011, 5, 12, 0, 0, 0, 0)
        '
        't8name
        '
        Me.t8name.BackColor = System.Drawing.Color.SandyBrown
        Me.t8name.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8name.Location = New System.Drawing.Point(106, 24)
        Me.t8name.Name = "t8name"
        Me.t8name.Size = New System.Drawing.Size(121, 22)
        Me.t8name.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(251, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 16)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Designation"
        '
        't8dept
        '
        Me.t8dept.BackColor = System.Drawing.Color.SandyBrown
        Me.t8dept.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8dept.Location = New System.Drawing.Point(106, 61)
        Me.t8dept.Name = "t8dept"
        Me.t8dept.Size = New System.Drawing.Size(121, 22)
        Me.t8dept.TabIndex = 13
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 59)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 16)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Department"
        '
        't8des
        '
        Me.t8des.BackColor = System.Drawing.Color.SandyBrown
        Me.t8des.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8des.Location = New System.Drawing.Point(348, 24)
        Me.t8des.Name = "t8des"
        Me.t8des.Size = New System.Drawing.Size(126, 22)
        Me.t8des.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(16, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 16)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Name"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.status)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 123)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(220, 84)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Attendance"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(29, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 20)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.Text = "Present"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(29, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(74, 20)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Absent"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'status
        '
        Me.status.BackColor = System.Drawing.Color.SandyBrown
        Me.status.Location = New System.Drawing.Point(141, 37)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(74, 22)
        Me.status.TabIndex = 5
        Me.status.Text = "A"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(254, 123)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(226, 84)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Over Time"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.SandyBrown
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(120, 36)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 22)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(25, 42)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "(In Hour)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(251, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 16)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "Date"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(14, 49)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(107, 214)
        Me.ListBox2.TabIndex = 18
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(302, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(436, 37)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "Employee Attendence........."
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox6)
        Me.TabPage9.Controls.Add(Me.Button6)
        Me.TabPage9.Controls.Add(Me.Label47)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(843, 490)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "View_Attendance"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox6.Controls.Add(Me.Label103)
        Me.GroupBox6.Controls.Add(Me.Panel4)
        Me.GroupBox6.Controls.Add(Me.ListBox3)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(137, 101)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(565, 254)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Attendance"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.GroupBox13)
        Me.Panel4.Controls.Add(Me.T9MONTH)
        Me.Panel4.Controls.Add(Me.T9NAME)
        Me.Panel4.Controls.Add(Me.T9ovt)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(145, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(393, 192)
        Me.Panel4.TabIndex = 7
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label89)
        Me.GroupBox13.Controls.Add(Me.Label90)
        Me.GroupBox13.Controls.Add(Me.Label44)
        Me.GroupBox13.Controls.Add(Me.Label88)
        Me.GroupBox13.Controls.Add(Me.Label42)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Location = New System.Drawing.Point(238, 14)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(146, 142)
        Me.GroupBox13.TabIndex = 10
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Status"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(105, 103)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 17)
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "Days"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(105, 44)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(40, 17)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Days"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(69, 103)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(0, 17)
        Me.Label44.TabIndex = 3
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(69, 44)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(0, 17)
        Me.Label88.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(10, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 17)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Present"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 44)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 17)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Absent"
        '
        'T9MONTH
        '
        Me.T9MONTH.BackColor = System.Drawing.Color.BurlyWood
        Me.T9MONTH.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T9MONTH.FormattingEnabled = True
        Me.T9MONTH.Items.AddRange(New Object() {"jan", "feb", "mar", "apr", "may", "jun", "jul", "aug", "sep", "oct", "nov", "dec"})
        Me.T9MONTH.Location = New System.Drawing.Point(105, 117)
        Me.T9MONTH.Name = "T9MONTH"
        Me.T9MONTH.Size = New System.Drawing.Size(121, 23)
        Me.T9MONTH.TabIndex = 9
        Me.T9MONTH.Text = "apr"
        '
        'T9NAME
        '
        Me.T9NAME.BackColor = System.Drawing.Color.BurlyWood
        Me.T9NAME.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T9NAME.Location = New System.Drawing.Point(105, 22)
        Me.T9NAME.Name = "T9NAME"
        Me.T9NAME.Size = New System.Drawing.Size(121, 22)
        Me.T9NAME.TabIndex = 4
        '
        'T9ovt
        '
        Me.T9ovt.BackColor = System.Drawing.Color.BurlyWood
        Me.T9ovt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T9ovt.Location = New System.Drawing.Point(105, 70)
        Me.T9ovt.Name = "T9ovt"
        Me.T9ovt.Size = New System.Drawing.Size(121, 22)
        Me.T9ovt.TabIndex = 8
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(23, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(52, 18)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Name"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(23, 117)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 18)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Month"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(23, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 18)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Over Time"
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ListBox3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 17
        Me.ListBox3.Location = New System.Drawing.Point(13, 50)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(110, 174)
        Me.ListBox3.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(610, 380)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Close"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(283, 34)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(418, 31)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Employee Attendence Detail...."
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.TabControl7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(861, 528)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pay_roll"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage7)
        Me.TabControl7.Controls.Add(Me.TabPage23)
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Location = New System.Drawing.Point(3, 3)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(851, 518)
        Me.TabControl7.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TabPage7.BackColor = System.Drawing.Color.Transparent
        Me.TabPage7.Controls.Add(Me.Label91)
        Me.TabPage7.Controls.Add(Me.Label86)
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.Label83)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(843, 490)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Payroll Calculation"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(316, 77)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(136, 13)
        Me.Label91.TabIndex = 127
        Me.Label91.Text = "(For current Year Only)"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.DimGray
        Me.GroupBox10.Controls.Add(Me.Button8)
        Me.GroupBox10.Controls.Add(Me.Panel7)
        Me.GroupBox10.Controls.Add(Me.Button15)
        Me.GroupBox10.Controls.Add(Me.Panel8)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.BlanchedAlmond
        Me.GroupBox10.Location = New System.Drawing.Point(268, 161)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(372, 264)
        Me.GroupBox10.TabIndex = 8
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Here We Go!"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkGray
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Location = New System.Drawing.Point(205, 187)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(105, 37)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Login"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Olive
        Me.Panel7.Controls.Add(Me.TextBox2)
        Me.Panel7.Controls.Add(Me.Label72)
        Me.Panel7.Location = New System.Drawing.Point(45, 121)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(265, 50)
        Me.Panel7.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox2.Location = New System.Drawing.Point(106, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(36)
        Me.TextBox2.Size = New System.Drawing.Size(151, 31)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = "Password"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Peru
        Me.Label72.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(8, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(75, 22)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "Password"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button15.Location = New System.Drawing.Point(303, 0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 27)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "><"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Olive
        Me.Panel8.Controls.Add(Me.TextBox1)
        Me.Panel8.Controls.Add(Me.Label73)
        Me.Panel8.Location = New System.Drawing.Point(45, 57)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(265, 46)
        Me.Panel8.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.TextBox1.Location = New System.Drawing.Point(109, 6)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(151, 32)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "User Name"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Peru
        Me.Label73.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(8, 13)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(79, 22)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Username"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(259, 431)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(111, 15)
        Me.Label86.TabIndex = 126
        Me.Label86.Text = "Already Paid......"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox12.Controls.Add(Me.Label82)
        Me.GroupBox12.Controls.Add(Me.lpname)
        Me.GroupBox12.Controls.Add(Me.lpsal)
        Me.GroupBox12.Controls.Add(Me.Label94)
        Me.GroupBox12.Controls.Add(Me.lpdep)
        Me.GroupBox12.Controls.Add(Me.lpdes)
        Me.GroupBox12.Controls.Add(Me.Label41)
        Me.GroupBox12.Controls.Add(Me.TextBox10)
        Me.GroupBox12.Controls.Add(Me.Label87)
        Me.GroupBox12.Controls.Add(Me.Button17)
        Me.GroupBox12.Controls.Add(Me.Label79)
        Me.GroupBox12.Controls.Add(Me.ComboBox7)
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.ListBox5)
        Me.GroupBox12.Controls.Add(Me.TextBox3)
        Me.GroupBox12.Controls.Add(Me.TextBox4)
        Me.GroupBox12.Controls.Add(Me.TextBox5)
        Me.GroupBox12.Controls.Add(Me.TextBox7)
        Me.GroupBox12.Controls.Add(Me.TextBox8)
        Me.GroupBox12.Controls.Add(Me.TextBox9)
        Me.GroupBox12.Controls.Add(Me.Label74)
        Me.GroupBox12.Controls.Add(Me.Label75)
        Me.GroupBox12.Controls.Add(Me.Label76)
        Me.GroupBox12.Controls.Add(Me.Label77)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Location = New System.Drawing.Point(127, 103)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(539, 299)
        Me.GroupBox12.TabIndex = 125
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Select Employee's ID"
        '
        'lpname
        '
        Me.lpname.BackColor = System.Drawing.Color.BurlyWood
        Me.lpname.Location = New System.Drawing.Point(182, 42)
        Me.lpname.Name = "lpname"
        Me.lpname.Size = New System.Drawing.Size(103, 22)
        Me.lpname.TabIndex = 134
        Me.lpname.Text = " "
        '
        'lpsal
        '
        Me.lpsal.BackColor = System.Drawing.Color.BurlyWood
        Me.lpsal.Location = New System.Drawing.Point(420, 35)
        Me.lpsal.Name = "lpsal"
        Me.lpsal.Size = New System.Drawing.Size(103, 22)
        Me.lpsal.TabIndex = 133
        Me.lpsal.Text = " "
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.BurlyWood
        Me.Label94.Location = New System.Drawing.Point(423, 148)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 19)
        Me.Label94.TabIndex = 132
        Me.Label94.Text = " "
        '
        'lpdep
        '
        Me.lpdep.BackColor = System.Drawing.Color.BurlyWood
        Me.lpdep.Location = New System.Drawing.Point(182, 105)
        Me.lpdep.Name = "lpdep"
        Me.lpdep.Size = New System.Drawing.Size(103, 22)
        Me.lpdep.TabIndex = 131
        Me.lpdep.Text = " "
        '
        'lpdes
        '
        Me.lpdes.BackColor = System.Drawing.Color.BurlyWood
        Me.lpdes.Location = New System.Drawing.Point(182, 75)
        Me.lpdes.Name = "lpdes"
        Me.lpdes.Size = New System.Drawing.Size(103, 22)
        Me.lpdes.TabIndex = 130
        Me.lpdes.Text = " "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(109, 255)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(105, 24)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "Net Salary"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.DarkKhaki
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(257, 248)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(107, 30)
        Me.TextBox10.TabIndex = 128
        Me.TextBox10.Text = "0"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(370, 172)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(141, 15)
        Me.Label87.TabIndex = 127
        Me.Label87.Text = "(10% of basic salary)"
        '
        'Button17
        '
        Me.Button17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(443, 213)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(69, 23)
        Me.Button17.TabIndex = 112
        Me.Button17.Text = "&Pay"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(271, 151)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(132, 16)
        Me.Label79.TabIndex = 79
        Me.Label79.Text = "Dearness Allowance"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.ComboBox7.Location = New System.Drawing.Point(423, 106)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(100, 23)
        Me.ComboBox7.TabIndex = 120
        Me.ComboBox7.Text = "MAY"
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox11.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox11.Location = New System.Drawing.Point(423, 148)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox11.TabIndex = 83
        '
        'ListBox5
        '
        Me.ListBox5.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 15
        Me.ListBox5.Location = New System.Drawing.Point(10, 40)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(67, 229)
        Me.ListBox5.TabIndex = 119
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox3.Location = New System.Drawing.Point(185, 42)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox3.TabIndex = 95
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox4.Location = New System.Drawing.Point(423, 36)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox4.TabIndex = 96
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox5.Location = New System.Drawing.Point(423, 72)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox5.TabIndex = 97
        Me.TextBox5.Text = "0"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(257, 204)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(107, 32)
        Me.TextBox7.TabIndex = 98
        Me.TextBox7.Text = "0"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox8.Location = New System.Drawing.Point(185, 75)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox8.TabIndex = 99
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox9.Location = New System.Drawing.Point(185, 106)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox9.TabIndex = 100
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(317, 109)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(47, 15)
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "Month"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(86, 104)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(82, 15)
        Me.Label75.TabIndex = 6
        Me.Label75.Text = "Department"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(86, 71)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(84, 15)
        Me.Label76.TabIndex = 5
        Me.Label76.Text = "Designation"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(95, 213)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(141, 25)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "GrossSalary"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(317, 75)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 15)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "PF"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(317, 39)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(86, 15)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Basic Salary"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(86, 42)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 15)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Name"
        '
        'Label83
        '
        Me.Label83.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label83.Location = New System.Drawing.Point(284, 44)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(246, 20)
        Me.Label83.TabIndex = 124
        Me.Label83.Text = "Enter Payroll Details Of Employee"
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.ComboBox15)
        Me.TabPage23.Controls.Add(Me.ComboBox14)
        Me.TabPage23.Controls.Add(Me.CrystalReportViewer3)
        Me.TabPage23.Location = New System.Drawing.Point(4, 24)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(843, 490)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "Pay Slip"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(553, 6)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox15.TabIndex = 2
        Me.ComboBox15.Text = "Select month"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(699, 6)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox14.TabIndex = 1
        Me.ComboBox14.Text = "Select employee id"
        Me.ComboBox14.Visible = False
        '
        'CrystalReportViewer3
        '
        Me.CrystalReportViewer3.ActiveViewIndex = -1
        Me.CrystalReportViewer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer3.DisplayGroupTree = False
        Me.CrystalReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer3.Location = New System.Drawing.Point(3, 3)
        Me.CrystalReportViewer3.Name = "CrystalReportViewer3"
        Me.CrystalReportViewer3.SelectionFormula = ""
        Me.CrystalReportViewer3.Size = New System.Drawing.Size(837, 484)
        Me.CrystalReportViewer3.TabIndex = 0
        Me.CrystalReportViewer3.ViewTimeSelectionFormula = ""
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.TabControl4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(861, 528)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Appraisal"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(851, 518)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Controls.Add(Me.Label92)
        Me.TabPage10.Controls.Add(Me.Label67)
        Me.TabPage10.Controls.Add(Me.GroupBox7)
        Me.TabPage10.Controls.Add(Me.Button7)
        Me.TabPage10.Controls.Add(Me.Button9)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(843, 490)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Add_Appraisal"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(259, 13)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(366, 39)
        Me.Label92.TabIndex = 19
        Me.Label92.Text = "Appraisal Information"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(202, 417)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(136, 24)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "Already Exists"
        Me.Label67.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.PeachPuff
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.PictureBox6)
        Me.GroupBox7.Controls.Add(Me.ProgressBar1)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.t10nam)
        Me.GroupBox7.Controls.Add(Me.app)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.t10des)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.t10dept)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(65, 63)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(631, 303)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Add Appraisal Information"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = My.Resources.Resources.HRM
        Me.PictureBox6.Location = New System.Drawing.Point(494, 22)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(111, 95)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 20
        Me.PictureBox6.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(114, 269)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(483, 12)
        Me.ProgressBar1.TabIndex = 16
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(418, 145)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(135, 15)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "Remaining charactors.."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(567, 145)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 15)
        Me.Label49.TabIndex = 14
        Me.Label49.Text = "96"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(120, 142)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(155, 15)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "(Maximum 100 charactors)"
        '
        't10nam
        '
        Me.t10nam.BackColor = System.Drawing.Color.BurlyWood
        Me.t10nam.Enabled = False
        Me.t10nam.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10nam.Location = New System.Drawing.Point(114, 101)
        Me.t10nam.Name = "t10nam"
        Me.t10nam.Size = New System.Drawing.Size(141, 22)
        Me.t10nam.TabIndex = 8
        '
        'app
        '
        Me.app.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.app.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.app.ForeColor = System.Drawing.Color.Purple
        Me.app.Location = New System.Drawing.Point(114, 163)
        Me.app.Multiline = True
        Me.app.Name = "app"
        Me.app.Size = New System.Drawing.Size(483, 99)
        Me.app.TabIndex = 9
        Me.app.Text = "Good"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(19, 163)
        Me.Label51.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(57, 16)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Appraisal"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(114, 52)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(141, 24)
        Me.ComboBox2.TabIndex = 12
        Me.ComboBox2.Text = "Select One"
        '
        't10des
        '
        Me.t10des.BackColor = System.Drawing.Color.BurlyWood
        Me.t10des.Enabled = False
        Me.t10des.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10des.Location = New System.Drawing.Point(344, 104)
        Me.t10des.Name = "t10des"
        Me.t10des.Size = New System.Drawing.Size(135, 22)
        Me.t10des.TabIndex = 11
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(19, 104)
        Me.Label53.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 16)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Name"
        '
        't10dept
        '
        Me.t10dept.BackColor = System.Drawing.Color.BurlyWood
        Me.t10dept.Enabled = False
        Me.t10dept.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10dept.Location = New System.Drawing.Point(344, 55)
        Me.t10dept.Name = "t10dept"
        Me.t10dept.Size = New System.Drawing.Size(135, 22)
        Me.t10dept.TabIndex = 10
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(268, 58)
        Me.Label54.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(69, 16)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "Department"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(264, 107)
        Me.Label55.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 16)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = "Designation"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(559, 391)
        Me.Button7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(88, 28)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "Clear"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(425, 391)
        Me.Button9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(92, 28)
        Me.Button9.TabIndex = 14
        Me.Button9.Text = "Add"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage11.Controls.Add(Me.Button1)
        Me.TabPage11.Controls.Add(Me.GroupBox8)
        Me.TabPage11.Controls.Add(Me.Label61)
        Me.TabPage11.Location = New System.Drawing.Point(4, 24)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(843, 490)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "View_Appraisal"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(563, 438)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox8.Controls.Add(Me.Label104)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Controls.Add(Me.Label95)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.ProgressBar2)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Controls.Add(Me.t11des)
        Me.GroupBox8.Controls.Add(Me.t11app)
        Me.GroupBox8.Controls.Add(Me.t11dept)
        Me.GroupBox8.Controls.Add(Me.t11name)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.ListBox4)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(85, 80)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(660, 336)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Select ID"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.BurlyWood
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(478, 131)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(152, 22)
        Me.Label96.TabIndex = 22
        Me.Label96.Text = " "
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.BurlyWood
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(212, 48)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(124, 22)
        Me.Label95.TabIndex = 21
        Me.Label95.Text = " "
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.BurlyWood
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(212, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(124, 25)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = " "
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(200, 280)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(433, 10)
        Me.ProgressBar2.TabIndex = 19
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(460, 169)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(135, 15)
        Me.Label69.TabIndex = 18
        Me.Label69.Text = "Remaining charactors.."
        Me.Label69.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(609, 169)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(21, 15)
        Me.Label70.TabIndex = 17
        Me.Label70.Text = "96"
        Me.Label70.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(196, 169)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(155, 15)
        Me.Label71.TabIndex = 16
        Me.Label71.Text = "(Maximum 100 charactors)"
        Me.Label71.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(138, 305)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(492, 18)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Change Appraisal and Click Update Button  if you want to update"
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Enabled = False
        Me.PictureBox5.Image = My.Resources.Resources.HRM
        Me.PictureBox5.Location = New System.Drawing.Point(478, 29)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(99, 78)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 11
        Me.PictureBox5.TabStop = False
        '
        't11des
        '
        Me.t11des.BackColor = System.Drawing.Color.BurlyWood
        Me.t11des.Enabled = False
        Me.t11des.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11des.Location = New System.Drawing.Point(478, 131)
        Me.t11des.Margin = New System.Windows.Forms.Padding(4)
        Me.t11des.Name = "t11des"
        Me.t11des.Size = New System.Drawing.Size(152, 22)
        Me.t11des.TabIndex = 10
        '
        't11app
        '
        Me.t11app.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.t11app.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11app.Location = New System.Drawing.Point(199, 188)
        Me.t11app.Margin = New System.Windows.Forms.Padding(4)
        Me.t11app.Multiline = True
        Me.t11app.Name = "t11app"
        Me.t11app.Size = New System.Drawing.Size(431, 84)
        Me.t11app.TabIndex = 8
        '
        't11dept
        '
        Me.t11dept.BackColor = System.Drawing.Color.BurlyWood
        Me.t11dept.Enabled = False
        Me.t11dept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11dept.Location = New System.Drawing.Point(212, 91)
        Me.t11dept.Margin = New System.Windows.Forms.Padding(4)
        Me.t11dept.Name = "t11dept"
        Me.t11dept.Size = New System.Drawing.Size(124, 22)
        Me.t11dept.TabIndex = 7
        '
        't11name
        '
        Me.t11name.BackColor = System.Drawing.Color.BurlyWood
        Me.t11name.Enabled = False
        Me.t11name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11name.Location = New System.Drawing.Point(212, 48)
        Me.t11name.Margin = New System.Windows.Forms.Padding(4)
        Me.t11name.Name = "t11name"
        Me.t11name.Size = New System.Drawing.Size(124, 22)
        Me.t11name.TabIndex = 6
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(113, 211)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(75, 16)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "Appraisal"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(370, 134)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(91, 16)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "Designation"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(370, 54)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 16)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "Photo"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(116, 91)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 16)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Department"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(116, 48)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(49, 16)
        Me.Label60.TabIndex = 1
        Me.Label60.Text = "Name"
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.Cornsilk
        Me.ListBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 16
        Me.ListBox4.Location = New System.Drawing.Point(10, 59)
        Me.ListBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(95, 196)
        Me.ListBox4.TabIndex = 0
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Courier New", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(292, 29)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(250, 27)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "Apppraisal Detail"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage13.Controls.Add(Me.ldeleted)
        Me.TabPage13.Controls.Add(Me.lupdated)
        Me.TabPage13.Controls.Add(Me.Panel6)
        Me.TabPage13.Controls.Add(Me.GroupBox9)
        Me.TabPage13.Controls.Add(Me.Label66)
        Me.TabPage13.Location = New System.Drawing.Point(4, 24)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(861, 528)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "Vacancies"
        '
        'ldeleted
        '
        Me.ldeleted.Location = New System.Drawing.Point(203, 429)
        Me.ldeleted.Name = "ldeleted"
        Me.ldeleted.Size = New System.Drawing.Size(172, 20)
        Me.ldeleted.TabIndex = 13
        Me.ldeleted.Text = "Successfully Deleted"
        Me.ldeleted.Visible = False
        '
        'lupdated
        '
        Me.lupdated.Location = New System.Drawing.Point(203, 429)
        Me.lupdated.Name = "lupdated"
        Me.lupdated.Size = New System.Drawing.Size(172, 20)
        Me.lupdated.TabIndex = 12
        Me.lupdated.Text = "Successfully Updated"
        Me.lupdated.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Lavender
        Me.Panel6.Controls.Add(Me.Button11)
        Me.Panel6.Controls.Add(Me.Button12)
        Me.Panel6.Controls.Add(Me.Button13)
        Me.Panel6.Controls.Add(Me.Button14)
        Me.Panel6.Location = New System.Drawing.Point(330, 333)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(374, 55)
        Me.Panel6.TabIndex = 11
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(196, 14)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Update"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(286, 14)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "Close"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 14)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 5
        Me.Button13.Text = "Add"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(102, 14)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 6
        Me.Button14.Text = "Remove"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Tan
        Me.GroupBox9.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.ComboBox4)
        Me.GroupBox9.Controls.Add(Me.TextBox15)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(96, 130)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(610, 179)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Select Department You Want Update"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CalendarMonthBackground = System.Drawing.SystemColors.MenuBar
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(438, 101)
        Me.DateTimePicker4.MaxDate = New Date(2011, 4, 30, 0, 0, 0, 0)
        Me.DateTimePicker4.MinDate = New Date(2011, 3, 1, 0, 0, 0, 0)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(134, 26)
        Me.DateTimePicker4.TabIndex = 9
        Me.DateTimePicker4.Value = New Date(2011, 4, 30, 0, 0, 0, 0)
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(336, 103)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 20)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "Deadline"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.DarkKhaki
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"MANAGER", "SALSEMAN", "ACCOUNTANT", "CLERCK"})
        Me.ComboBox3.Location = New System.Drawing.Point(438, 50)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(134, 24)
        Me.ComboBox3.TabIndex = 7
        Me.ComboBox3.Text = "Select designation"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.DarkKhaki
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"COMPUTER", "SALSE", "PURCHASE", "MANUFACTURING"})
        Me.ComboBox4.Location = New System.Drawing.Point(180, 50)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(134, 24)
        Me.ComboBox4.TabIndex = 6
        Me.ComboBox4.Text = "select department"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.DarkKhaki
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(180, 106)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(134, 22)
        Me.TextBox15.TabIndex = 4
        Me.TextBox15.Text = " 0"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(35, 109)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(108, 16)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "No of vacancies"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(337, 53)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(83, 16)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Designation"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(35, 53)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(82, 16)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "Department"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Monotype Corsiva", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label66.Location = New System.Drawing.Point(268, 53)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(314, 43)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "VACANCIES............"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage14.Controls.Add(Me.TabControl5)
        Me.TabPage14.Location = New System.Drawing.Point(4, 24)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(861, 528)
        Me.TabPage14.TabIndex = 6
        Me.TabPage14.Text = "Reports"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage15)
        Me.TabControl5.Controls.Add(Me.TabPage16)
        Me.TabControl5.Controls.Add(Me.TabPage18)
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(3, 3)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(851, 518)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Label85)
        Me.TabPage15.Controls.Add(Me.ComboBox6)
        Me.TabPage15.Controls.Add(Me.CrystalReportViewer1)
        Me.TabPage15.Location = New System.Drawing.Point(4, 24)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(843, 490)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Employee's Reports"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(534, 14)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(92, 15)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "Select Empid"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(641, 14)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox6.TabIndex = 1
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(837, 484)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.ComboBox11)
        Me.TabPage16.Controls.Add(Me.ComboBox10)
        Me.TabPage16.Controls.Add(Me.CrystalReportViewer2)
        Me.TabPage16.Location = New System.Drawing.Point(4, 24)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(843, 490)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "Attendance Reports"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"ALEX"})
        Me.ComboBox11.Location = New System.Drawing.Point(706, 8)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox11.TabIndex = 2
        Me.ComboBox11.Text = "Select Name"
        Me.ComboBox11.Visible = False
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"may"})
        Me.ComboBox10.Location = New System.Drawing.Point(569, 8)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox10.TabIndex = 1
        Me.ComboBox10.Text = "Select Month"
        '
        'CrystalReportViewer2
        '
        Me.CrystalReportViewer2.ActiveViewIndex = -1
        Me.CrystalReportViewer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer2.DisplayGroupTree = False
        Me.CrystalReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.CrystalReportViewer2.Name = "CrystalReportViewer2"
        Me.CrystalReportViewer2.SelectionFormula = ""
        Me.CrystalReportViewer2.Size = New System.Drawing.Size(837, 484)
        Me.CrystalReportViewer2.TabIndex = 0
        Me.CrystalReportViewer2.ViewTimeSelectionFormula = ""
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Label97)
        Me.TabPage18.Controls.Add(Me.ComboBox12)
        Me.TabPage18.Controls.Add(Me.CrystalReportViewer4)
        Me.TabPage18.Location = New System.Drawing.Point(4, 24)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(843, 490)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.Text = "Apraisal Reports"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(597, 9)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(92, 15)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "Select Empid"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(695, 6)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox12.TabIndex = 1
        Me.ComboBox12.Text = "Select Emp Id"
        '
        'CrystalReportViewer4
        '
        Me.CrystalReportViewer4.ActiveViewIndex = -1
        Me.CrystalReportViewer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer4.DisplayGroupTree = False
        Me.CrystalReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer4.Location = New System.Drawing.Point(3, 3)
        Me.CrystalReportViewer4.Name = "CrystalReportViewer4"
        Me.CrystalReportViewer4.SelectionFormula = ""
        Me.CrystalReportViewer4.Size = New System.Drawing.Size(837, 484)
        Me.CrystalReportViewer4.TabIndex = 0
        Me.CrystalReportViewer4.ViewTimeSelectionFormula = ""
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Label98)
        Me.TabPage24.Controls.Add(Me.ComboBox13)
        Me.TabPage24.Controls.Add(Me.CrystalReportViewer6)
        Me.TabPage24.Location = New System.Drawing.Point(4, 24)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(843, 490)
        Me.TabPage24.TabIndex = 5
        Me.TabPage24.Text = "Vacancies Reports"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(518, 6)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(124, 15)
        Me.Label98.TabIndex = 2
        Me.Label98.Text = "Select department"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"COMPUTER", "SALSE", "PURCHASE", "MANUFACTURING"})
        Me.ComboBox13.Location = New System.Drawing.Point(664, 3)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(176, 23)
        Me.ComboBox13.TabIndex = 1
        Me.ComboBox13.Text = "Select Department"
        '
        'CrystalReportViewer6
        '
        Me.CrystalReportViewer6.ActiveViewIndex = -1
        Me.CrystalReportViewer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer6.DisplayGroupTree = False
        Me.CrystalReportViewer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer6.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer6.Name = "CrystalReportViewer6"
        Me.CrystalReportViewer6.SelectionFormula = ""
        Me.CrystalReportViewer6.Size = New System.Drawing.Size(843, 490)
        Me.CrystalReportViewer6.TabIndex = 0
        Me.CrystalReportViewer6.ViewTimeSelectionFormula = ""
        '
        'TabPage20
        '
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage20.Controls.Add(Me.TabControl6)
        Me.TabPage20.Location = New System.Drawing.Point(4, 24)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(861, 528)
        Me.TabPage20.TabIndex = 7
        Me.TabPage20.Text = "Helps"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage21)
        Me.TabControl6.Controls.Add(Me.TabPage22)
        Me.TabControl6.Controls.Add(Me.TabPage12)
        Me.TabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl6.Location = New System.Drawing.Point(3, 3)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(851, 518)
        Me.TabControl6.TabIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.WebBrowser1)
        Me.TabPage21.Location = New System.Drawing.Point(4, 24)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(843, 490)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Index"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(837, 484)
        Me.WebBrowser1.TabIndex = 0
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.WebBrowser2)
        Me.TabPage22.Location = New System.Drawing.Point(4, 24)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(843, 490)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "About"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(837, 484)
        Me.WebBrowser2.TabIndex = 0
        '
        'timeupdate
        '
        Me.timeupdate.Interval = 1000
        '
        'timedelete
        '
        Me.timedelete.Interval = 1000
        '
        'timeadd
        '
        Me.timeadd.Interval = 200
        '
        'Timer2
        '
        Me.Timer2.Interval = 220
        '
        'Timer3
        '
        Me.Timer3.Interval = 200
        '
        'Timer4
        '
        Me.Timer4.Interval = 200
        '
        'Timer5
        '
        Me.Timer5.Interval = 200
        '
        'Timer6
        '
        Me.Timer6.Interval = 200
        '
        'Timer7
        '
        Me.Timer7.Interval = 200
        '
        'Timer8
        '
        Me.Timer8.Interval = 200
        '
        'Timer9
        '
        Me.Timer9.Interval = 200
        '
        'Timer10
        '
        Me.Timer10.Interval = 200
        '
        'Timer11
        '
        Me.Timer11.Interval = 2000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Button4)
        Me.TabPage12.Controls.Add(Me.Label99)
        Me.TabPage12.Controls.Add(Me.GroupBox11)
        Me.TabPage12.Location = New System.Drawing.Point(4, 24)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(843, 490)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "Setting"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.GroupBox11.Controls.Add(Me.Label100)
        Me.GroupBox11.Controls.Add(Me.Label101)
        Me.GroupBox11.Controls.Add(Me.Label102)
        Me.GroupBox11.Controls.Add(Me.TextBox14)
        Me.GroupBox11.Controls.Add(Me.TextBox13)
        Me.GroupBox11.Controls.Add(Me.TextBox12)
        Me.GroupBox11.Location = New System.Drawing.Point(232, 101)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(366, 271)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Carefully"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(273, 29)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(340, 40)
        Me.Label99.TabIndex = 1
        Me.Label99.Text = "Change Your Password "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(199, 58)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.TextBox12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.Text = "|"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(199, 131)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.TextBox13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox13.TabIndex = 1
        Me.TextBox13.Text = "|"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(199, 199)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.TextBox14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox14.TabIndex = 2
        Me.TextBox14.Text = "|"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(55, 58)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(95, 15)
        Me.Label100.TabIndex = 2
        Me.Label100.Text = "Old Password"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(55, 137)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(101, 15)
        Me.Label101.TabIndex = 3
        Me.Label101.Text = "New Password"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(55, 202)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(123, 15)
        Me.Label102.TabIndex = 4
        Me.Label102.Text = "Confirm Password"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(377, 399)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "OK"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(20, 32)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(78, 13)
        Me.Label103.TabIndex = 8
        Me.Label103.Text = "Employee ID"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(7, 19)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(78, 13)
        Me.Label82.TabIndex = 135
        Me.Label82.Text = "Employee ID"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(26, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 13)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "Employee ID"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(19, 57)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(78, 13)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = "Employee ID"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(16, 36)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(78, 13)
        Me.Label104.TabIndex = 23
        Me.Label104.Text = "Employee ID"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 556)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Human Resource Management"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NAM As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AGE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SAL As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ADDE As System.Windows.Forms.TextBox
    Friend WithEvents UID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents IDGENERATE As System.Windows.Forms.Button
    Friend WithEvents FNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MAD As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ADDNEW As System.Windows.Forms.Button
    Friend WithEvents ADD As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents doj As System.Windows.Forms.DateTimePicker
    Friend WithEvents dob As System.Windows.Forms.DateTimePicker
    Friend WithEvents fnam As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents t6name As System.Windows.Forms.TextBox
    Friend WithEvents ag As System.Windows.Forms.TextBox
    Friend WithEvents padd As System.Windows.Forms.TextBox
    Friend WithEvents ladd As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents t8name As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents t8dept As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents t8des As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents status As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents T9NAME As System.Windows.Forms.TextBox
    Friend WithEvents T9ovt As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents t10nam As System.Windows.Forms.TextBox
    Friend WithEvents app As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents t10des As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents t10dept As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents t11des As System.Windows.Forms.TextBox
    Friend WithEvents t11app As System.Windows.Forms.TextBox
    Friend WithEvents t11dept As System.Windows.Forms.TextBox
    Friend WithEvents t11name As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents T9MONTH As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents CrystalReportViewer2 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CrystalReportViewer4 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CrystalReportViewer6 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents lname As System.Windows.Forms.Label
    Friend WithEvents ldob As System.Windows.Forms.Label
    Friend WithEvents lhir As System.Windows.Forms.Label
    Friend WithEvents lsal As System.Windows.Forms.Label
    Friend WithEvents ltel As System.Windows.Forms.Label
    Friend WithEvents lmo As System.Windows.Forms.Label
    Friend WithEvents ldes As System.Windows.Forms.Label
    Friend WithEvents llad As System.Windows.Forms.Label
    Friend WithEvents lpad As System.Windows.Forms.Label
    Friend WithEvents ldept As System.Windows.Forms.Label
    Friend WithEvents lfname As System.Windows.Forms.Label
    Friend WithEvents lag As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents lpname As System.Windows.Forms.Label
    Friend WithEvents lpsal As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents lpdep As System.Windows.Forms.Label
    Friend WithEvents lpdes As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents lupdated As System.Windows.Forms.Label
    Friend WithEvents ldeleted As System.Windows.Forms.Label
    Friend WithEvents timeupdate As System.Windows.Forms.Timer
    Friend WithEvents timedelete As System.Windows.Forms.Timer
    Friend WithEvents timeadd As System.Windows.Forms.Timer
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents CrystalReportViewer3 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TEL As System.Windows.Forms.TextBox
    Friend WithEvents MOB As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents t6sal As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents t6tel As System.Windows.Forms.TextBox
    Friend WithEvents mo As System.Windows.Forms.TextBox
End Class
