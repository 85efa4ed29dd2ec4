Partial Public Class Form3
#Region "VariablesANDDesigne"
    ''' <summary>
    ''' Its design text is "Loading..."; it sits in the top strip, left of the realtime label.
    ''' </summary>
    Private WithEvents datalistnow As System.Windows.Forms.Label
    ''' <summary>
    ''' Apprunning, softphonewatch and timedate all start enabled at 1000 ms, so each ticks once a
    ''' second from load.
    ''' </summary>
    Private WithEvents Apprunning As System.Windows.Forms.Timer
    Private WithEvents softphonewatch As System.Windows.Forms.Timer
    ''' <summary>
    ''' Button19, Button21 and Button22 are the "View Calls By Date", "This Month" and "Next Month"
    ''' buttons.
    ''' </summary>
    Private WithEvents Button19 As System.Windows.Forms.Button
    Private WithEvents Button21 As System.Windows.Forms.Button
    ''' <summary>
    ''' Neither Enabled nor Interval is set, so it stays off until code starts it and then ticks at
    ''' the default 100 ms.
    ''' </summary>
    Friend WithEvents refreshscreen As System.Windows.Forms.Timer
    ''' <summary>
    ''' This is the main form's "SAVE / UPDATE" button, separate from Form1's Button2.
    ''' </summary>
    Private WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents Button22 As System.Windows.Forms.Button
    ''' <summary>
    ''' It sits in PamPanel with poprecord, Hangup and the PAM buttons; the panel starts hidden, so
    ''' none of them shows until code makes it visible.
    ''' </summary>
    Private WithEvents Button25 As System.Windows.Forms.Button
    Private WithEvents poprecord As System.Windows.Forms.Button
    ''' <summary>
    ''' It starts hidden in CBPanel, as does Button23 beside it.
    ''' </summary>
    Private WithEvents printapps As System.Windows.Forms.Button
    Private WithEvents Button24 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.recCount = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.StartPanel = New System.Windows.Forms.Panel()
        Me.ChooseaListPush = New System.Windows.Forms.Button()
        Me.BuildListPush = New System.Windows.Forms.Button()
        Me.NOcallsPanel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.helpPush = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LastDatetxt = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HR = New System.Windows.Forms.ComboBox()
        Me.Min = New System.Windows.Forms.ComboBox()
        Me.AMPM = New System.Windows.Forms.ComboBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.MergeCode = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CALLBACK = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AgentTxT = New System.Windows.Forms.TextBox()
        Me.createon = New System.Windows.Forms.TextBox()
        Me.createby = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.timelab = New System.Windows.Forms.Label()
        Me.LastTimetxt = New System.Windows.Forms.TextBox()
        Me.LASTRESULTCB = New System.Windows.Forms.ComboBox()
        Me.lblstatus = New System.Windows.Forms.Label()
        Me.searchfor = New System.Windows.Forms.ComboBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.user10 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.user9 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.user8 = New System.Windows.Forms.Label()
        Me.ACCNUM = New System.Windows.Forms.TextBox()
        Me.user7 = New System.Windows.Forms.Label()
        Me.user6 = New System.Windows.Forms.Label()
        Me.ZIP = New System.Windows.Forms.TextBox()
        Me.user5 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.user4 = New System.Windows.Forms.Label()
        Me.user3 = New System.Windows.Forms.Label()
        Me.user2 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.user1 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.recCount1 = New System.Windows.Forms.Label()
        Me.timedate = New System.Windows.Forms.Timer(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.LASTRESULT = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.nocallbacktimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddARecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDataInGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditCustomLastResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewAllCallBacksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintThisContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameOrDeleteAListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateYourSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChooseAListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportBuilderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartCricketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.realtime = New System.Windows.Forms.Label()
        Me.Call1 = New System.Windows.Forms.Button()
        Me.Call3 = New System.Windows.Forms.Button()
        Me.Call2 = New System.Windows.Forms.Button()
        Me.Hangup = New System.Windows.Forms.Button()
        Me.Call4 = New System.Windows.Forms.Button()
        Me.PAM5 = New System.Windows.Forms.Button()
        Me.PAM1 = New System.Windows.Forms.Button()
        Me.PAM3 = New System.Windows.Forms.Button()
        Me.PAM4 = New System.Windows.Forms.Button()
        Me.PAM2 = New System.Windows.Forms.Button()
        Me.datalistnow = New System.Windows.Forms.Label()
        Me.Apprunning = New System.Windows.Forms.Timer(Me.components)
        Me.softphonewatch = New System.Windows.Forms.Timer(Me.components)
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.refreshscreen = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.p1 = New System.Windows.Forms.MaskedTextBox()
        Me.p2 = New System.Windows.Forms.MaskedTextBox()
        Me.p3 = New System.Windows.Forms.MaskedTextBox()
        Me.p4 = New System.Windows.Forms.MaskedTextBox()
        Me.apptimer = New System.Windows.Forms.Timer(Me.components)
        Me.bigpic = New System.Windows.Forms.PictureBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.PamPanel = New System.Windows.Forms.Panel()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.poprecord = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Timer15Min = New System.Windows.Forms.Timer(Me.components)
        Me.EmailPush = New System.Windows.Forms.Button()
        Me.getcricketPush = New System.Windows.Forms.Button()
        Me.hang1 = New System.Windows.Forms.Button()
        Me.hang2 = New System.Windows.Forms.Button()
        Me.hang3 = New System.Windows.Forms.Button()
        Me.hang4 = New System.Windows.Forms.Button()
        Me.smallpic = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.searchwith = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.recNum = New System.Windows.Forms.TextBox()
        Me.printapps = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.CBPanel = New System.Windows.Forms.Panel()
        Me.AppLabel = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.updatelabel = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.StartPanel.SuspendLayout()
        Me.NOcallsPanel.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.bigpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PamPanel.SuspendLayout()
        CType(Me.smallpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.CBPanel.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(4, 69)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(145, 21)
        Me.TextBox1.TabIndex = 18
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 6)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1051, 302)
        Me.DataGridView1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(4, 96)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 30)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "See Search Results"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(1500, 594)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(91, 22)
        Me.TextBox9.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(660, 35)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Phone1:"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(1354, 678)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(76, 22)
        Me.TextBox8.TabIndex = 12
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(721, 171)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(185, 22)
        Me.TextBox7.TabIndex = 11
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(477, 172)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(176, 22)
        Me.TextBox6.TabIndex = 6
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(477, 144)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(174, 22)
        Me.TextBox5.TabIndex = 5
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(477, 116)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(176, 22)
        Me.TextBox4.TabIndex = 4
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(477, 88)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(176, 22)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(477, 61)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(176, 22)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(1533, 645)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(102, 22)
        Me.TextBox10.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(433, 256)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 16)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "State:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(441, 228)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 16)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "City:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(411, 200)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 16)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Address:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(660, 63)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 16)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Phone2:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(417, 144)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Contact:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(398, 117)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 16)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Last Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(399, 88)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "First Name:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(405, 61)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Company:"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(1271, 667)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 25)
        Me.Button5.TabIndex = 41
        Me.Button5.Text = "First record"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'recCount
        '
        Me.recCount.AutoSize = True
        Me.recCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.recCount.Location = New System.Drawing.Point(44, 174)
        Me.recCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.recCount.Name = "recCount"
        Me.recCount.Size = New System.Drawing.Size(15, 16)
        Me.recCount.TabIndex = 42
        Me.recCount.Text = "0"
        Me.recCount.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(11, 348)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1068, 345)
        Me.TabControl1.TabIndex = 43
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.StartPanel)
        Me.TabPage1.Controls.Add(Me.NOcallsPanel)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(1060, 316)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "         Main          "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'StartPanel
        '
        Me.StartPanel.BackColor = System.Drawing.Color.Silver
        Me.StartPanel.Controls.Add(Me.ChooseaListPush)
        Me.StartPanel.Controls.Add(Me.BuildListPush)
        Me.StartPanel.Location = New System.Drawing.Point(358, 110)
        Me.StartPanel.Name = "StartPanel"
        Me.StartPanel.Size = New System.Drawing.Size(401, 119)
        Me.StartPanel.TabIndex = 147
        Me.StartPanel.Visible = False
        '
        'ChooseaListPush
        '
        Me.ChooseaListPush.BackColor = System.Drawing.Color.Gainsboro
        Me.ChooseaListPush.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.ChooseaListPush.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChooseaListPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChooseaListPush.Location = New System.Drawing.Point(122, 71)
        Me.ChooseaListPush.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ChooseaListPush.Name = "ChooseaListPush"
        Me.ChooseaListPush.Size = New System.Drawing.Size(155, 29)
        Me.ChooseaListPush.TabIndex = 31
        Me.ChooseaListPush.Text = "Choose a List"
        Me.ChooseaListPush.UseVisualStyleBackColor = False
        '
        'BuildListPush
        '
        Me.BuildListPush.BackColor = System.Drawing.Color.Gainsboro
        Me.BuildListPush.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.BuildListPush.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuildListPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BuildListPush.Location = New System.Drawing.Point(122, 22)
        Me.BuildListPush.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BuildListPush.Name = "BuildListPush"
        Me.BuildListPush.Size = New System.Drawing.Size(155, 29)
        Me.BuildListPush.TabIndex = 30
        Me.BuildListPush.Text = "Build a List"
        Me.BuildListPush.UseVisualStyleBackColor = False
        '
        'NOcallsPanel
        '
        Me.NOcallsPanel.BackColor = System.Drawing.Color.Black
        Me.NOcallsPanel.Controls.Add(Me.Label1)
        Me.NOcallsPanel.Location = New System.Drawing.Point(391, 145)
        Me.NOcallsPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.NOcallsPanel.Name = "NOcallsPanel"
        Me.NOcallsPanel.Size = New System.Drawing.Size(317, 42)
        Me.NOcallsPanel.TabIndex = 87
        Me.NOcallsPanel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(18, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 20)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "You have NO CALL BACKS today."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.helpPush)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage2.Size = New System.Drawing.Size(1060, 316)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "          Help          "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(316, 97)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(473, 79)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "We’re available " & vbCrLf & "Monday through Friday (except major US holidays)" & vbCrLf & "from 8:30 AM to 5:30 PM - US Central Time"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(409, 73)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(273, 24)
        Me.Label20.TabIndex = 74
        Me.Label20.Text = "Have Questions or Need Help?"
        '
        'helpPush
        '
        Me.helpPush.BackColor = System.Drawing.Color.White
        Me.helpPush.FlatAppearance.BorderSize = 0
        Me.helpPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpPush.ForeColor = System.Drawing.Color.Blue
        Me.helpPush.Location = New System.Drawing.Point(471, 179)
        Me.helpPush.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.helpPush.Name = "helpPush"
        Me.helpPush.Size = New System.Drawing.Size(171, 52)
        Me.helpPush.TabIndex = 0
        Me.helpPush.Text = "Click Here."
        Me.helpPush.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.LastDatetxt)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.MergeCode)
        Me.Panel1.Location = New System.Drawing.Point(399, 163)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(342, 180)
        Me.Panel1.TabIndex = 86
        Me.Panel1.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(57, 19)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 16)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = "Call Back Date"
        '
        'LastDatetxt
        '
        Me.LastDatetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastDatetxt.Location = New System.Drawing.Point(56, 38)
        Me.LastDatetxt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LastDatetxt.Name = "LastDatetxt"
        Me.LastDatetxt.Size = New System.Drawing.Size(97, 22)
        Me.LastDatetxt.TabIndex = 117
        Me.LastDatetxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.HR)
        Me.Panel3.Controls.Add(Me.Min)
        Me.Panel3.Controls.Add(Me.AMPM)
        Me.Panel3.Location = New System.Drawing.Point(17, 102)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(185, 48)
        Me.Panel3.TabIndex = 93
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.Location = New System.Drawing.Point(13, 0)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(163, 16)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "Select your call back time:"
        '
        'HR
        '
        Me.HR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HR.FormattingEnabled = True
        Me.HR.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "1", "2", "3", "4", "5", "6", "7"})
        Me.HR.Location = New System.Drawing.Point(16, 20)
        Me.HR.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.HR.Name = "HR"
        Me.HR.Size = New System.Drawing.Size(39, 23)
        Me.HR.TabIndex = 88
        Me.HR.Text = "9"
        '
        'Min
        '
        Me.Min.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min.FormattingEnabled = True
        Me.Min.Items.AddRange(New Object() {"00", "15", "30", "45"})
        Me.Min.Location = New System.Drawing.Point(61, 20)
        Me.Min.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Min.Name = "Min"
        Me.Min.Size = New System.Drawing.Size(42, 23)
        Me.Min.TabIndex = 89
        Me.Min.Text = "00"
        '
        'AMPM
        '
        Me.AMPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMPM.FormattingEnabled = True
        Me.AMPM.Items.AddRange(New Object() {"AM", "PM"})
        Me.AMPM.Location = New System.Drawing.Point(109, 20)
        Me.AMPM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.AMPM.Name = "AMPM"
        Me.AMPM.Size = New System.Drawing.Size(54, 23)
        Me.AMPM.TabIndex = 90
        Me.AMPM.Text = "AM"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Silver
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button20.Location = New System.Drawing.Point(222, 69)
        Me.Button20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(110, 29)
        Me.Button20.TabIndex = 92
        Me.Button20.Text = "Look"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Silver
        Me.Button8.Enabled = False
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button8.Location = New System.Drawing.Point(222, 34)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(110, 29)
        Me.Button8.TabIndex = 87
        Me.Button8.Text = "Save"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button7.Location = New System.Drawing.Point(222, 104)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(110, 29)
        Me.Button7.TabIndex = 86
        Me.Button7.Text = "Cancel"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.AllowDrop = True
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DateTimePicker1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker1.CustomFormat = "m dd yy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(17, 70)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(185, 22)
        Me.DateTimePicker1.TabIndex = 44
        '
        'MergeCode
        '
        Me.MergeCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MergeCode.Location = New System.Drawing.Point(39, 151)
        Me.MergeCode.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MergeCode.Name = "MergeCode"
        Me.MergeCode.Size = New System.Drawing.Size(148, 22)
        Me.MergeCode.TabIndex = 120
        Me.MergeCode.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(4, 2)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(376, 271)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 88
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1335, 607)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(131, 16)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = "For help click here."
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(1318, 549)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(112, 4)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 115
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1515, 609)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 30)
        Me.Button4.TabIndex = 114
        Me.Button4.Text = "What is running"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CALLBACK
        '
        Me.CALLBACK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALLBACK.Location = New System.Drawing.Point(4, 62)
        Me.CALLBACK.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CALLBACK.Name = "CALLBACK"
        Me.CALLBACK.Size = New System.Drawing.Size(99, 22)
        Me.CALLBACK.TabIndex = 75
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.AgentTxT)
        Me.Panel2.Controls.Add(Me.createon)
        Me.Panel2.Controls.Add(Me.createby)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.CALLBACK)
        Me.Panel2.Controls.Add(Me.timelab)
        Me.Panel2.Controls.Add(Me.recCount)
        Me.Panel2.Location = New System.Drawing.Point(1456, 34)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(114, 21)
        Me.Panel2.TabIndex = 88
        '
        'AgentTxT
        '
        Me.AgentTxT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentTxT.Location = New System.Drawing.Point(4, 90)
        Me.AgentTxT.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.AgentTxT.Name = "AgentTxT"
        Me.AgentTxT.Size = New System.Drawing.Size(99, 22)
        Me.AgentTxT.TabIndex = 119
        '
        'createon
        '
        Me.createon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.createon.Location = New System.Drawing.Point(4, 209)
        Me.createon.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.createon.Name = "createon"
        Me.createon.Size = New System.Drawing.Size(99, 22)
        Me.createon.TabIndex = 84
        '
        'createby
        '
        Me.createby.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.createby.Location = New System.Drawing.Point(4, 241)
        Me.createby.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.createby.Name = "createby"
        Me.createby.Size = New System.Drawing.Size(99, 22)
        Me.createby.TabIndex = 83
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(34, 176)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 16)
        Me.Label15.TabIndex = 115
        Me.Label15.Text = "0"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(4, 309)
        Me.Button18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(100, 20)
        Me.Button18.TabIndex = 114
        Me.Button18.Text = "Test Export"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'timelab
        '
        Me.timelab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timelab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.timelab.Location = New System.Drawing.Point(73, 176)
        Me.timelab.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.timelab.Name = "timelab"
        Me.timelab.Size = New System.Drawing.Size(10, 16)
        Me.timelab.TabIndex = 80
        Me.timelab.Text = "time"
        Me.timelab.Visible = False
        '
        'LastTimetxt
        '
        Me.LastTimetxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastTimetxt.Location = New System.Drawing.Point(1304, 452)
        Me.LastTimetxt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LastTimetxt.Name = "LastTimetxt"
        Me.LastTimetxt.Size = New System.Drawing.Size(138, 22)
        Me.LastTimetxt.TabIndex = 118
        '
        'LASTRESULTCB
        '
        Me.LASTRESULTCB.BackColor = System.Drawing.Color.White
        Me.LASTRESULTCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LASTRESULTCB.FormattingEnabled = True
        Me.LASTRESULTCB.Location = New System.Drawing.Point(477, 311)
        Me.LASTRESULTCB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LASTRESULTCB.Name = "LASTRESULTCB"
        Me.LASTRESULTCB.Size = New System.Drawing.Size(176, 23)
        Me.LASTRESULTCB.Sorted = True
        Me.LASTRESULTCB.TabIndex = 12
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = True
        Me.lblstatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstatus.ForeColor = System.Drawing.Color.Black
        Me.lblstatus.Location = New System.Drawing.Point(1421, 36)
        Me.lblstatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Size = New System.Drawing.Size(27, 16)
        Me.lblstatus.TabIndex = 112
        Me.lblstatus.Text = "NO"
        '
        'searchfor
        '
        Me.searchfor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchfor.FormattingEnabled = True
        Me.searchfor.Location = New System.Drawing.Point(4, 23)
        Me.searchfor.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.searchfor.Name = "searchfor"
        Me.searchfor.Size = New System.Drawing.Size(145, 23)
        Me.searchfor.TabIndex = 34
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(477, 200)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(176, 22)
        Me.TextBox13.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(1301, 633)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 16)
        Me.Label27.TabIndex = 71
        Me.Label27.Text = "Website:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(399, 283)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 16)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "LastResult:"
        '
        'user10
        '
        Me.user10.BackColor = System.Drawing.Color.Transparent
        Me.user10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user10.Location = New System.Drawing.Point(102, 286)
        Me.user10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user10.Name = "user10"
        Me.user10.Size = New System.Drawing.Size(98, 16)
        Me.user10.TabIndex = 68
        Me.user10.Text = "USER10:"
        Me.user10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user10.Visible = False
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(477, 256)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(66, 22)
        Me.TextBox15.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(415, 36)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 16)
        Me.Label28.TabIndex = 73
        Me.Label28.Text = "Account:"
        '
        'user9
        '
        Me.user9.BackColor = System.Drawing.Color.Transparent
        Me.user9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user9.Location = New System.Drawing.Point(103, 257)
        Me.user9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user9.Name = "user9"
        Me.user9.Size = New System.Drawing.Size(98, 16)
        Me.user9.TabIndex = 67
        Me.user9.Text = "USER9:"
        Me.user9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user9.Visible = False
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(477, 228)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(176, 22)
        Me.TextBox14.TabIndex = 8
        '
        'user8
        '
        Me.user8.BackColor = System.Drawing.Color.Transparent
        Me.user8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user8.Location = New System.Drawing.Point(102, 228)
        Me.user8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user8.Name = "user8"
        Me.user8.Size = New System.Drawing.Size(98, 16)
        Me.user8.TabIndex = 66
        Me.user8.Text = "USER8:"
        Me.user8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user8.Visible = False
        '
        'ACCNUM
        '
        Me.ACCNUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ACCNUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACCNUM.Location = New System.Drawing.Point(477, 33)
        Me.ACCNUM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ACCNUM.Name = "ACCNUM"
        Me.ACCNUM.Size = New System.Drawing.Size(175, 22)
        Me.ACCNUM.TabIndex = 1
        '
        'user7
        '
        Me.user7.BackColor = System.Drawing.Color.Transparent
        Me.user7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user7.Location = New System.Drawing.Point(103, 200)
        Me.user7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user7.Name = "user7"
        Me.user7.Size = New System.Drawing.Size(98, 16)
        Me.user7.TabIndex = 64
        Me.user7.Text = "USER7:"
        Me.user7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user7.Visible = False
        '
        'user6
        '
        Me.user6.BackColor = System.Drawing.Color.Transparent
        Me.user6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user6.Location = New System.Drawing.Point(102, 176)
        Me.user6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user6.Name = "user6"
        Me.user6.Size = New System.Drawing.Size(98, 16)
        Me.user6.TabIndex = 65
        Me.user6.Text = "USER6:"
        Me.user6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user6.Visible = False
        '
        'ZIP
        '
        Me.ZIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZIP.Location = New System.Drawing.Point(549, 255)
        Me.ZIP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ZIP.Name = "ZIP"
        Me.ZIP.Size = New System.Drawing.Size(58, 22)
        Me.ZIP.TabIndex = 10
        '
        'user5
        '
        Me.user5.BackColor = System.Drawing.Color.Transparent
        Me.user5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user5.Location = New System.Drawing.Point(100, 147)
        Me.user5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user5.Name = "user5"
        Me.user5.Size = New System.Drawing.Size(101, 16)
        Me.user5.TabIndex = 63
        Me.user5.Text = "USER5:"
        Me.user5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user5.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(437, 173)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 16)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "Title:"
        '
        'user4
        '
        Me.user4.BackColor = System.Drawing.Color.Transparent
        Me.user4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user4.Location = New System.Drawing.Point(100, 120)
        Me.user4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user4.Name = "user4"
        Me.user4.Size = New System.Drawing.Size(101, 16)
        Me.user4.TabIndex = 62
        Me.user4.Text = "USER4:"
        Me.user4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user4.Visible = False
        '
        'user3
        '
        Me.user3.BackColor = System.Drawing.Color.Transparent
        Me.user3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user3.Location = New System.Drawing.Point(99, 92)
        Me.user3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user3.Name = "user3"
        Me.user3.Size = New System.Drawing.Size(101, 16)
        Me.user3.TabIndex = 61
        Me.user3.Text = "USER3:"
        Me.user3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user3.Visible = False
        '
        'user2
        '
        Me.user2.BackColor = System.Drawing.Color.Transparent
        Me.user2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.user2.Location = New System.Drawing.Point(99, 63)
        Me.user2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user2.Name = "user2"
        Me.user2.Size = New System.Drawing.Size(102, 16)
        Me.user2.TabIndex = 59
        Me.user2.Text = "USER2:"
        Me.user2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user2.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(209, 90)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(173, 22)
        Me.TextBox19.TabIndex = 21
        Me.TextBox19.Visible = False
        '
        'Notes
        '
        Me.Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes.Location = New System.Drawing.Point(668, 216)
        Me.Notes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(238, 118)
        Me.Notes.TabIndex = 18
        '
        'user1
        '
        Me.user1.BackColor = System.Drawing.Color.Transparent
        Me.user1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.user1.Location = New System.Drawing.Point(99, 36)
        Me.user1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.user1.Name = "user1"
        Me.user1.Size = New System.Drawing.Size(102, 16)
        Me.user1.TabIndex = 60
        Me.user1.Text = "USER1:"
        Me.user1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.user1.Visible = False
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(209, 173)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(173, 22)
        Me.TextBox22.TabIndex = 24
        Me.TextBox22.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(684, 118)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 16)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Fax:"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(209, 201)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(173, 22)
        Me.TextBox23.TabIndex = 25
        Me.TextBox23.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(660, 92)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 16)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Phone3:"
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(209, 145)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(173, 22)
        Me.TextBox21.TabIndex = 23
        Me.TextBox21.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(209, 229)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(173, 22)
        Me.TextBox24.TabIndex = 26
        Me.TextBox24.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(721, 144)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(185, 22)
        Me.TextBox12.TabIndex = 17
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(209, 117)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(173, 22)
        Me.TextBox20.TabIndex = 22
        Me.TextBox20.Visible = False
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(209, 257)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(173, 22)
        Me.TextBox25.TabIndex = 27
        Me.TextBox25.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(1521, 678)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(102, 22)
        Me.TextBox11.TabIndex = 15
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(209, 285)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(174, 22)
        Me.TextBox26.TabIndex = 28
        Me.TextBox26.Visible = False
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(209, 33)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(173, 22)
        Me.TextBox17.TabIndex = 19
        Me.TextBox17.Visible = False
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(209, 61)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(173, 22)
        Me.TextBox18.TabIndex = 20
        Me.TextBox18.Visible = False
        '
        'recCount1
        '
        Me.recCount1.AutoSize = True
        Me.recCount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recCount1.Location = New System.Drawing.Point(717, 342)
        Me.recCount1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.recCount1.Name = "recCount1"
        Me.recCount1.Size = New System.Drawing.Size(83, 16)
        Me.recCount1.TabIndex = 79
        Me.recCount1.Text = "Record : 1 of"
        '
        'timedate
        '
        Me.timedate.Enabled = True
        Me.timedate.Interval = 1000
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(917, 36)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 29)
        Me.Button6.TabIndex = 29
        Me.Button6.Text = "Set A Call Back"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'LASTRESULT
        '
        Me.LASTRESULT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LASTRESULT.ForeColor = System.Drawing.Color.Navy
        Me.LASTRESULT.Location = New System.Drawing.Point(477, 283)
        Me.LASTRESULT.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LASTRESULT.Name = "LASTRESULT"
        Me.LASTRESULT.Size = New System.Drawing.Size(176, 22)
        Me.LASTRESULT.TabIndex = 11
        Me.LASTRESULT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(918, 68)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(155, 29)
        Me.Button9.TabIndex = 30
        Me.Button9.Text = "View Call Backs Today"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'nocallbacktimer
        '
        Me.nocallbacktimer.Interval = 1000
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label29.Location = New System.Drawing.Point(4, 50)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 16)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "What to Search for:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label30.Location = New System.Drawing.Point(4, 4)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 16)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "Search In Column:"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(1086, 196)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(143, 29)
        Me.Button10.TabIndex = 42
        Me.Button10.Text = "ANS MACHINE"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(1087, 228)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(143, 29)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "DISCONNECTED"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(1087, 100)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(143, 29)
        Me.Button12.TabIndex = 38
        Me.Button12.Text = "WARM"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(1087, 36)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(143, 29)
        Me.Button13.TabIndex = 36
        Me.Button13.Text = "SOLD"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(1087, 164)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(143, 29)
        Me.Button14.TabIndex = 41
        Me.Button14.Text = "NO ANSWER"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(1087, 132)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(143, 29)
        Me.Button15.TabIndex = 39
        Me.Button15.Text = "BUSY"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(1087, 68)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(143, 29)
        Me.Button16.TabIndex = 37
        Me.Button16.Text = "HOT"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(1087, 260)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(143, 29)
        Me.Button17.TabIndex = 43
        Me.Button17.Text = "DO NOT CALL"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ChooseAListToolStripMenuItem, Me.ListManagerToolStripMenuItem, Me.ReportBuilderToolStripMenuItem, Me.StartCricketToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1260, 24)
        Me.MenuStrip1.TabIndex = 99
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddARecordToolStripMenuItem, Me.EditSettingsToolStripMenuItem, Me.DeleteRecordToolStripMenuItem, Me.ExportDataInGridToolStripMenuItem, Me.EditCustomLastResultsToolStripMenuItem, Me.ViewAllCallBacksToolStripMenuItem, Me.PrintThisContactToolStripMenuItem, Me.RenameOrDeleteAListToolStripMenuItem, Me.UpdateYourSoftwareToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AddARecordToolStripMenuItem
        '
        Me.AddARecordToolStripMenuItem.Name = "AddARecordToolStripMenuItem"
        Me.AddARecordToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddARecordToolStripMenuItem.Text = "Add A Record"
        '
        'EditSettingsToolStripMenuItem
        '
        Me.EditSettingsToolStripMenuItem.Name = "EditSettingsToolStripMenuItem"
        Me.EditSettingsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EditSettingsToolStripMenuItem.Text = "Change Or Edit Settings"
        '
        'DeleteRecordToolStripMenuItem
        '
        Me.DeleteRecordToolStripMenuItem.Name = "DeleteRecordToolStripMenuItem"
        Me.DeleteRecordToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DeleteRecordToolStripMenuItem.Text = "Delete Record"
        '
        'ExportDataInGridToolStripMenuItem
        '
        Me.ExportDataInGridToolStripMenuItem.Name = "ExportDataInGridToolStripMenuItem"
        Me.ExportDataInGridToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ExportDataInGridToolStripMenuItem.Text = "Export Search Results"
        '
        'EditCustomLastResultsToolStripMenuItem
        '
        Me.EditCustomLastResultsToolStripMenuItem.Name = "EditCustomLastResultsToolStripMenuItem"
        Me.EditCustomLastResultsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EditCustomLastResultsToolStripMenuItem.Text = "Edit Custom LastResults"
        '
        'ViewAllCallBacksToolStripMenuItem
        '
        Me.ViewAllCallBacksToolStripMenuItem.Name = "ViewAllCallBacksToolStripMenuItem"
        Me.ViewAllCallBacksToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ViewAllCallBacksToolStripMenuItem.Text = "Get All Call Backs"
        '
        'PrintThisContactToolStripMenuItem
        '
        Me.PrintThisContactToolStripMenuItem.Name = "PrintThisContactToolStripMenuItem"
        Me.PrintThisContactToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PrintThisContactToolStripMenuItem.Text = "Print This Contact"
        '
        'RenameOrDeleteAListToolStripMenuItem
        '
        Me.RenameOrDeleteAListToolStripMenuItem.Name = "RenameOrDeleteAListToolStripMenuItem"
        Me.RenameOrDeleteAListToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RenameOrDeleteAListToolStripMenuItem.Text = "Rename or Delete a List"
        '
        'UpdateYourSoftwareToolStripMenuItem
        '
        Me.UpdateYourSoftwareToolStripMenuItem.Name = "UpdateYourSoftwareToolStripMenuItem"
        Me.UpdateYourSoftwareToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.UpdateYourSoftwareToolStripMenuItem.Text = "Update Your Software"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ChooseAListToolStripMenuItem
        '
        Me.ChooseAListToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChooseAListToolStripMenuItem.Name = "ChooseAListToolStripMenuItem"
        Me.ChooseAListToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.ChooseAListToolStripMenuItem.Text = "Choose a List"
        '
        'ListManagerToolStripMenuItem
        '
        Me.ListManagerToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ListManagerToolStripMenuItem.Name = "ListManagerToolStripMenuItem"
        Me.ListManagerToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.ListManagerToolStripMenuItem.Text = "Import a List"
        '
        'ReportBuilderToolStripMenuItem
        '
        Me.ReportBuilderToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ReportBuilderToolStripMenuItem.Name = "ReportBuilderToolStripMenuItem"
        Me.ReportBuilderToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.ReportBuilderToolStripMenuItem.Text = "Report Builder"
        '
        'StartCricketToolStripMenuItem
        '
        Me.StartCricketToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StartCricketToolStripMenuItem.Name = "StartCricketToolStripMenuItem"
        Me.StartCricketToolStripMenuItem.Size = New System.Drawing.Size(136, 20)
        Me.StartCricketToolStripMenuItem.Text = "Open Cricket Dialer"
        '
        'realtime
        '
        Me.realtime.AutoSize = True
        Me.realtime.BackColor = System.Drawing.Color.White
        Me.realtime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.realtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.realtime.ForeColor = System.Drawing.Color.Black
        Me.realtime.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.realtime.Location = New System.Drawing.Point(1014, 3)
        Me.realtime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.realtime.Name = "realtime"
        Me.realtime.Size = New System.Drawing.Size(44, 16)
        Me.realtime.TabIndex = 100
        Me.realtime.Text = "Now..."
        '
        'Call1
        '
        Me.Call1.BackColor = System.Drawing.Color.Transparent
        Me.Call1.BackgroundImage = CType(resources.GetObject("Call1.BackgroundImage"), System.Drawing.Image)
        Me.Call1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Call1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Call1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Call1.FlatAppearance.BorderSize = 0
        Me.Call1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Call1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Call1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Call1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Call1.ForeColor = System.Drawing.Color.Transparent
        Me.Call1.Location = New System.Drawing.Point(829, 32)
        Me.Call1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Call1.Name = "Call1"
        Me.Call1.Size = New System.Drawing.Size(36, 22)
        Me.Call1.TabIndex = 101
        Me.Call1.UseVisualStyleBackColor = False
        Me.Call1.Visible = False
        '
        'Call3
        '
        Me.Call3.BackColor = System.Drawing.Color.Gainsboro
        Me.Call3.BackgroundImage = CType(resources.GetObject("Call3.BackgroundImage"), System.Drawing.Image)
        Me.Call3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Call3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Call3.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.Call3.FlatAppearance.BorderSize = 0
        Me.Call3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Call3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Call3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Call3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Call3.ForeColor = System.Drawing.Color.White
        Me.Call3.Location = New System.Drawing.Point(829, 90)
        Me.Call3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Call3.Name = "Call3"
        Me.Call3.Size = New System.Drawing.Size(36, 22)
        Me.Call3.TabIndex = 102
        Me.Call3.UseVisualStyleBackColor = False
        Me.Call3.Visible = False
        '
        'Call2
        '
        Me.Call2.BackColor = System.Drawing.Color.Gainsboro
        Me.Call2.BackgroundImage = CType(resources.GetObject("Call2.BackgroundImage"), System.Drawing.Image)
        Me.Call2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Call2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Call2.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.Call2.FlatAppearance.BorderSize = 0
        Me.Call2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Call2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Call2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Call2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Call2.ForeColor = System.Drawing.Color.White
        Me.Call2.Location = New System.Drawing.Point(829, 61)
        Me.Call2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Call2.Name = "Call2"
        Me.Call2.Size = New System.Drawing.Size(36, 22)
        Me.Call2.TabIndex = 103
        Me.Call2.UseVisualStyleBackColor = False
        Me.Call2.Visible = False
        '
        'Hangup
        '
        Me.Hangup.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Hangup.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Hangup.FlatAppearance.BorderSize = 0
        Me.Hangup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hangup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hangup.ForeColor = System.Drawing.Color.White
        Me.Hangup.Location = New System.Drawing.Point(0, 41)
        Me.Hangup.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Hangup.Name = "Hangup"
        Me.Hangup.Size = New System.Drawing.Size(143, 29)
        Me.Hangup.TabIndex = 46
        Me.Hangup.Text = "HANGUP"
        Me.Hangup.UseVisualStyleBackColor = False
        '
        'Call4
        '
        Me.Call4.BackColor = System.Drawing.Color.Gainsboro
        Me.Call4.BackgroundImage = CType(resources.GetObject("Call4.BackgroundImage"), System.Drawing.Image)
        Me.Call4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Call4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Call4.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.Call4.FlatAppearance.BorderSize = 0
        Me.Call4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Call4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Call4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Call4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Call4.ForeColor = System.Drawing.Color.White
        Me.Call4.Location = New System.Drawing.Point(829, 117)
        Me.Call4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Call4.Name = "Call4"
        Me.Call4.Size = New System.Drawing.Size(36, 22)
        Me.Call4.TabIndex = 105
        Me.Call4.UseVisualStyleBackColor = False
        Me.Call4.Visible = False
        '
        'PAM5
        '
        Me.PAM5.BackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PAM5.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PAM5.FlatAppearance.BorderSize = 0
        Me.PAM5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAM5.ForeColor = System.Drawing.Color.White
        Me.PAM5.Location = New System.Drawing.Point(1, 216)
        Me.PAM5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PAM5.Name = "PAM5"
        Me.PAM5.Size = New System.Drawing.Size(143, 29)
        Me.PAM5.TabIndex = 51
        Me.PAM5.Text = "PAM5"
        Me.PAM5.UseVisualStyleBackColor = False
        '
        'PAM1
        '
        Me.PAM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PAM1.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PAM1.FlatAppearance.BorderSize = 0
        Me.PAM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAM1.ForeColor = System.Drawing.Color.White
        Me.PAM1.Location = New System.Drawing.Point(1, 76)
        Me.PAM1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PAM1.Name = "PAM1"
        Me.PAM1.Size = New System.Drawing.Size(143, 29)
        Me.PAM1.TabIndex = 47
        Me.PAM1.Text = "PAM1"
        Me.PAM1.UseVisualStyleBackColor = False
        '
        'PAM3
        '
        Me.PAM3.BackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PAM3.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PAM3.FlatAppearance.BorderSize = 0
        Me.PAM3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAM3.ForeColor = System.Drawing.Color.White
        Me.PAM3.Location = New System.Drawing.Point(1, 146)
        Me.PAM3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PAM3.Name = "PAM3"
        Me.PAM3.Size = New System.Drawing.Size(143, 29)
        Me.PAM3.TabIndex = 49
        Me.PAM3.Text = "PAM3"
        Me.PAM3.UseVisualStyleBackColor = False
        '
        'PAM4
        '
        Me.PAM4.BackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PAM4.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PAM4.FlatAppearance.BorderSize = 0
        Me.PAM4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAM4.ForeColor = System.Drawing.Color.White
        Me.PAM4.Location = New System.Drawing.Point(1, 181)
        Me.PAM4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PAM4.Name = "PAM4"
        Me.PAM4.Size = New System.Drawing.Size(143, 29)
        Me.PAM4.TabIndex = 50
        Me.PAM4.Text = "PAM4"
        Me.PAM4.UseVisualStyleBackColor = False
        '
        'PAM2
        '
        Me.PAM2.BackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PAM2.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PAM2.FlatAppearance.BorderSize = 0
        Me.PAM2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAM2.ForeColor = System.Drawing.Color.White
        Me.PAM2.Location = New System.Drawing.Point(1, 111)
        Me.PAM2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PAM2.Name = "PAM2"
        Me.PAM2.Size = New System.Drawing.Size(143, 29)
        Me.PAM2.TabIndex = 48
        Me.PAM2.Text = "PAM2"
        Me.PAM2.UseVisualStyleBackColor = False
        '
        'datalistnow
        '
        Me.datalistnow.AutoSize = True
        Me.datalistnow.BackColor = System.Drawing.Color.White
        Me.datalistnow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.datalistnow.Location = New System.Drawing.Point(568, 3)
        Me.datalistnow.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.datalistnow.Name = "datalistnow"
        Me.datalistnow.Size = New System.Drawing.Size(66, 16)
        Me.datalistnow.TabIndex = 111
        Me.datalistnow.Text = "Loading..."
        '
        'Apprunning
        '
        Me.Apprunning.Enabled = True
        Me.Apprunning.Interval = 1000
        '
        'softphonewatch
        '
        Me.softphonewatch.Enabled = True
        Me.softphonewatch.Interval = 1000
        '
        'Button19
        '
        Me.Button19.AutoSize = True
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(919, 164)
        Me.Button19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(155, 29)
        Me.Button19.TabIndex = 33
        Me.Button19.Text = "View Calls By Date"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Silver
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(918, 100)
        Me.Button21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(155, 29)
        Me.Button21.TabIndex = 31
        Me.Button21.Text = "View Calls This Month"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DarkCyan
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1087, 293)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 71)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "SAVE / UPDATE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.SystemColors.Info
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(214, 348)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 23)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Show All"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'p1
        '
        Me.p1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1.Location = New System.Drawing.Point(721, 33)
        Me.p1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.p1.Mask = "999-000-0000"
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(102, 22)
        Me.p1.TabIndex = 13
        '
        'p2
        '
        Me.p2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2.Location = New System.Drawing.Point(722, 61)
        Me.p2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.p2.Mask = "999-000-0000"
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(102, 22)
        Me.p2.TabIndex = 14
        '
        'p3
        '
        Me.p3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p3.Location = New System.Drawing.Point(721, 90)
        Me.p3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.p3.Mask = "999-000-0000"
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(102, 22)
        Me.p3.TabIndex = 15
        '
        'p4
        '
        Me.p4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p4.Location = New System.Drawing.Point(721, 117)
        Me.p4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.p4.Mask = "999-000-0000"
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(102, 22)
        Me.p4.TabIndex = 16
        '
        'apptimer
        '
        Me.apptimer.Interval = 300000
        '
        'bigpic
        '
        Me.bigpic.BackColor = System.Drawing.Color.Transparent
        Me.bigpic.BackgroundImage = CType(resources.GetObject("bigpic.BackgroundImage"), System.Drawing.Image)
        Me.bigpic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bigpic.Location = New System.Drawing.Point(95, 32)
        Me.bigpic.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.bigpic.Name = "bigpic"
        Me.bigpic.Size = New System.Drawing.Size(296, 279)
        Me.bigpic.TabIndex = 127
        Me.bigpic.TabStop = False
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(1438, 673)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(102, 22)
        Me.TextBox16.TabIndex = 128
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Silver
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(918, 132)
        Me.Button22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(155, 29)
        Me.Button22.TabIndex = 32
        Me.Button22.Text = "View Calls Next Month"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'PamPanel
        '
        Me.PamPanel.Controls.Add(Me.Button25)
        Me.PamPanel.Controls.Add(Me.poprecord)
        Me.PamPanel.Controls.Add(Me.PAM5)
        Me.PamPanel.Controls.Add(Me.PAM1)
        Me.PamPanel.Controls.Add(Me.PAM4)
        Me.PamPanel.Controls.Add(Me.Hangup)
        Me.PamPanel.Controls.Add(Me.PAM3)
        Me.PamPanel.Controls.Add(Me.PAM2)
        Me.PamPanel.Location = New System.Drawing.Point(1087, 392)
        Me.PamPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PamPanel.Name = "PamPanel"
        Me.PamPanel.Size = New System.Drawing.Size(161, 293)
        Me.PamPanel.TabIndex = 130
        Me.PamPanel.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(1, 6)
        Me.Button25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(143, 29)
        Me.Button25.TabIndex = 45
        Me.Button25.Text = "CALL PHONE1"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'poprecord
        '
        Me.poprecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.poprecord.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.poprecord.FlatAppearance.BorderSize = 0
        Me.poprecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.poprecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.poprecord.ForeColor = System.Drawing.Color.White
        Me.poprecord.Location = New System.Drawing.Point(1, 251)
        Me.poprecord.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.poprecord.Name = "poprecord"
        Me.poprecord.Size = New System.Drawing.Size(143, 29)
        Me.poprecord.TabIndex = 52
        Me.poprecord.Text = "POP RECORD"
        Me.poprecord.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label18.Location = New System.Drawing.Point(670, 197)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 16)
        Me.Label18.TabIndex = 131
        Me.Label18.Text = "Notes:"
        '
        'Timer15Min
        '
        Me.Timer15Min.Enabled = True
        Me.Timer15Min.Interval = 5000
        '
        'EmailPush
        '
        Me.EmailPush.BackColor = System.Drawing.Color.Gainsboro
        Me.EmailPush.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmailPush.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EmailPush.FlatAppearance.BorderSize = 0
        Me.EmailPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailPush.ForeColor = System.Drawing.Color.Black
        Me.EmailPush.Location = New System.Drawing.Point(665, 144)
        Me.EmailPush.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EmailPush.Name = "EmailPush"
        Me.EmailPush.Size = New System.Drawing.Size(54, 23)
        Me.EmailPush.TabIndex = 132
        Me.EmailPush.Text = "Email:"
        Me.EmailPush.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmailPush.UseVisualStyleBackColor = False
        '
        'getcricketPush
        '
        Me.getcricketPush.BackgroundImage = CType(resources.GetObject("getcricketPush.BackgroundImage"), System.Drawing.Image)
        Me.getcricketPush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.getcricketPush.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getcricketPush.FlatAppearance.BorderSize = 0
        Me.getcricketPush.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.getcricketPush.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.getcricketPush.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.getcricketPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getcricketPush.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getcricketPush.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.getcricketPush.Location = New System.Drawing.Point(1093, 520)
        Me.getcricketPush.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.getcricketPush.Name = "getcricketPush"
        Me.getcricketPush.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.getcricketPush.Size = New System.Drawing.Size(138, 148)
        Me.getcricketPush.TabIndex = 133
        Me.getcricketPush.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "Get Cricket Dialer"
        Me.getcricketPush.UseVisualStyleBackColor = True
        '
        'hang1
        '
        Me.hang1.BackColor = System.Drawing.Color.Transparent
        Me.hang1.BackgroundImage = CType(resources.GetObject("hang1.BackgroundImage"), System.Drawing.Image)
        Me.hang1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.hang1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hang1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.hang1.FlatAppearance.BorderSize = 0
        Me.hang1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.hang1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.hang1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hang1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hang1.ForeColor = System.Drawing.Color.Transparent
        Me.hang1.Location = New System.Drawing.Point(831, 32)
        Me.hang1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.hang1.Name = "hang1"
        Me.hang1.Size = New System.Drawing.Size(34, 22)
        Me.hang1.TabIndex = 135
        Me.hang1.UseVisualStyleBackColor = False
        Me.hang1.Visible = False
        '
        'hang2
        '
        Me.hang2.BackColor = System.Drawing.Color.Gainsboro
        Me.hang2.BackgroundImage = CType(resources.GetObject("hang2.BackgroundImage"), System.Drawing.Image)
        Me.hang2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.hang2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hang2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.hang2.FlatAppearance.BorderSize = 0
        Me.hang2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.hang2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.hang2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hang2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hang2.ForeColor = System.Drawing.Color.White
        Me.hang2.Location = New System.Drawing.Point(829, 62)
        Me.hang2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.hang2.Name = "hang2"
        Me.hang2.Size = New System.Drawing.Size(36, 22)
        Me.hang2.TabIndex = 136
        Me.hang2.UseVisualStyleBackColor = False
        Me.hang2.Visible = False
        '
        'hang3
        '
        Me.hang3.BackColor = System.Drawing.Color.Gainsboro
        Me.hang3.BackgroundImage = CType(resources.GetObject("hang3.BackgroundImage"), System.Drawing.Image)
        Me.hang3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.hang3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hang3.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.hang3.FlatAppearance.BorderSize = 0
        Me.hang3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.hang3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.hang3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hang3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hang3.ForeColor = System.Drawing.Color.White
        Me.hang3.Location = New System.Drawing.Point(831, 90)
        Me.hang3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.hang3.Name = "hang3"
        Me.hang3.Size = New System.Drawing.Size(36, 22)
        Me.hang3.TabIndex = 137
        Me.hang3.UseVisualStyleBackColor = False
        Me.hang3.Visible = False
        '
        'hang4
        '
        Me.hang4.BackColor = System.Drawing.Color.Gainsboro
        Me.hang4.BackgroundImage = CType(resources.GetObject("hang4.BackgroundImage"), System.Drawing.Image)
        Me.hang4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.hang4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hang4.FlatAppearance.BorderColor = System.Drawing.Color.MediumSeaGreen
        Me.hang4.FlatAppearance.BorderSize = 0
        Me.hang4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.hang4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.hang4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hang4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hang4.ForeColor = System.Drawing.Color.White
        Me.hang4.Location = New System.Drawing.Point(831, 118)
        Me.hang4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.hang4.Name = "hang4"
        Me.hang4.Size = New System.Drawing.Size(36, 22)
        Me.hang4.TabIndex = 138
        Me.hang4.UseVisualStyleBackColor = False
        Me.hang4.Visible = False
        '
        'smallpic
        '
        Me.smallpic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.smallpic.Image = CType(resources.GetObject("smallpic.Image"), System.Drawing.Image)
        Me.smallpic.Location = New System.Drawing.Point(12, 35)
        Me.smallpic.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.smallpic.Name = "smallpic"
        Me.smallpic.Size = New System.Drawing.Size(82, 111)
        Me.smallpic.TabIndex = 139
        Me.smallpic.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.searchwith)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.searchfor)
        Me.Panel4.Location = New System.Drawing.Point(920, 199)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(155, 131)
        Me.Panel4.TabIndex = 140
        '
        'searchwith
        '
        Me.searchwith.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchwith.FormattingEnabled = True
        Me.searchwith.Items.AddRange(New Object() {"NOT CALLED"})
        Me.searchwith.Location = New System.Drawing.Point(4, 131)
        Me.searchwith.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.searchwith.Name = "searchwith"
        Me.searchwith.Size = New System.Drawing.Size(145, 23)
        Me.searchwith.TabIndex = 35
        Me.searchwith.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(354, 314)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 16)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "CustomLastResult:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1087, 375)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(138, 17)
        Me.CheckBox1.TabIndex = 142
        Me.CheckBox1.Text = "PROGRESSIVE MODE"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'recNum
        '
        Me.recNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.recNum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recNum.Location = New System.Drawing.Point(1271, 608)
        Me.recNum.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.recNum.Name = "recNum"
        Me.recNum.Size = New System.Drawing.Size(58, 22)
        Me.recNum.TabIndex = 143
        Me.recNum.Visible = False
        '
        'printapps
        '
        Me.printapps.BackColor = System.Drawing.Color.Silver
        Me.printapps.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.printapps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printapps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.printapps.Location = New System.Drawing.Point(4, 1)
        Me.printapps.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.printapps.Name = "printapps"
        Me.printapps.Size = New System.Drawing.Size(110, 24)
        Me.printapps.TabIndex = 144
        Me.printapps.Text = "Print"
        Me.printapps.UseVisualStyleBackColor = False
        Me.printapps.Visible = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Silver
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button23.Location = New System.Drawing.Point(270, 1)
        Me.Button23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(110, 24)
        Me.Button23.TabIndex = 145
        Me.Button23.Text = "Cancel"
        Me.Button23.UseVisualStyleBackColor = False
        Me.Button23.Visible = False
        '
        'CBPanel
        '
        Me.CBPanel.Controls.Add(Me.Button23)
        Me.CBPanel.Controls.Add(Me.printapps)
        Me.CBPanel.Controls.Add(Me.AppLabel)
        Me.CBPanel.Controls.Add(Me.ComboBox1)
        Me.CBPanel.Location = New System.Drawing.Point(9, 35)
        Me.CBPanel.Name = "CBPanel"
        Me.CBPanel.Size = New System.Drawing.Size(389, 276)
        Me.CBPanel.TabIndex = 146
        '
        'AppLabel
        '
        Me.AppLabel.BackColor = System.Drawing.Color.White
        Me.AppLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.AppLabel.Location = New System.Drawing.Point(114, 0)
        Me.AppLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AppLabel.Name = "AppLabel"
        Me.AppLabel.Size = New System.Drawing.Size(156, 26)
        Me.AppLabel.TabIndex = 147
        Me.AppLabel.Text = "Call Back List"
        Me.AppLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Gainsboro
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.Location = New System.Drawing.Point(615, 253)
        Me.Button24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(38, 25)
        Me.Button24.TabIndex = 148
        Me.Button24.Text = "MAP"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.UseVisualStyleBackColor = False
        '
        'updatelabel
        '
        Me.updatelabel.BackColor = System.Drawing.Color.Gainsboro
        Me.updatelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatelabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.updatelabel.Location = New System.Drawing.Point(1091, 659)
        Me.updatelabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.updatelabel.Name = "updatelabel"
        Me.updatelabel.Size = New System.Drawing.Size(143, 26)
        Me.updatelabel.TabIndex = 149
        Me.updatelabel.Text = "check for updates"
        Me.updatelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.updatelabel.Visible = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Gainsboro
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(665, 171)
        Me.Button26.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(54, 23)
        Me.Button26.TabIndex = 150
        Me.Button26.Text = "Web:"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button27)
        Me.Panel5.Controls.Add(Me.TextBox28)
        Me.Panel5.Controls.Add(Me.TextBox27)
        Me.Panel5.Location = New System.Drawing.Point(720, 61)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(186, 106)
        Me.Panel5.TabIndex = 151
        Me.Panel5.Visible = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Silver
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(16, 64)
        Me.Button27.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(155, 29)
        Me.Button27.TabIndex = 30
        Me.Button27.Text = "Save / Hide"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(50, 33)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(81, 22)
        Me.TextBox28.TabIndex = 1
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(50, 7)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(81, 22)
        Me.TextBox27.TabIndex = 0
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1260, 694)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.PamPanel)
        Me.Controls.Add(Me.updatelabel)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.LASTRESULTCB)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.LastTimetxt)
        Me.Controls.Add(Me.CBPanel)
        Me.Controls.Add(Me.recNum)
        Me.Controls.Add(Me.bigpic)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.smallpic)
        Me.Controls.Add(Me.hang4)
        Me.Controls.Add(Me.hang3)
        Me.Controls.Add(Me.hang2)
        Me.Controls.Add(Me.hang1)
        Me.Controls.Add(Me.getcricketPush)
        Me.Controls.Add(Me.EmailPush)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.user6)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.user10)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.user9)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.user8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.user7)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.user5)
        Me.Controls.Add(Me.lblstatus)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.user4)
        Me.Controls.Add(Me.datalistnow)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.user3)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.user2)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.user1)
        Me.Controls.Add(Me.Call4)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Call2)
        Me.Controls.Add(Me.Call3)
        Me.Controls.Add(Me.Call1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.realtime)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.LASTRESULT)
        Me.Controls.Add(Me.recCount1)
        Me.Controls.Add(Me.Notes)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ACCNUM)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.ZIP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = resources.GetString("$this.Text")
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.StartPanel.ResumeLayout(False)
        Me.NOcallsPanel.ResumeLayout(False)
        Me.NOcallsPanel.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.bigpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PamPanel.ResumeLayout(False)
        CType(Me.smallpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.CBPanel.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region


End Class
