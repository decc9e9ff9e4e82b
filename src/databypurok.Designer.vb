Partial Class databypurok
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(databypurok))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.t1 = New System.Windows.Forms.Label()
        Me.r1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rem18 = New System.Windows.Forms.Label()
        Me.rem17 = New System.Windows.Forms.Label()
        Me.rem16 = New System.Windows.Forms.Label()
        Me.rem15 = New System.Windows.Forms.Label()
        Me.rem14 = New System.Windows.Forms.Label()
        Me.rem13 = New System.Windows.Forms.Label()
        Me.rem12 = New System.Windows.Forms.Label()
        Me.rem11 = New System.Windows.Forms.Label()
        Me.rem10 = New System.Windows.Forms.Label()
        Me.rem9 = New System.Windows.Forms.Label()
        Me.t18 = New System.Windows.Forms.Label()
        Me.t17 = New System.Windows.Forms.Label()
        Me.rem8 = New System.Windows.Forms.Label()
        Me.t16 = New System.Windows.Forms.Label()
        Me.t15 = New System.Windows.Forms.Label()
        Me.rem7 = New System.Windows.Forms.Label()
        Me.t14 = New System.Windows.Forms.Label()
        Me.t13 = New System.Windows.Forms.Label()
        Me.t12 = New System.Windows.Forms.Label()
        Me.rem6 = New System.Windows.Forms.Label()
        Me.t11 = New System.Windows.Forms.Label()
        Me.t10 = New System.Windows.Forms.Label()
        Me.rem5 = New System.Windows.Forms.Label()
        Me.t9 = New System.Windows.Forms.Label()
        Me.p18 = New System.Windows.Forms.Label()
        Me.r18 = New System.Windows.Forms.Label()
        Me.p17 = New System.Windows.Forms.Label()
        Me.r17 = New System.Windows.Forms.Label()
        Me.t8 = New System.Windows.Forms.Label()
        Me.p16 = New System.Windows.Forms.Label()
        Me.r16 = New System.Windows.Forms.Label()
        Me.rem4 = New System.Windows.Forms.Label()
        Me.p15 = New System.Windows.Forms.Label()
        Me.r15 = New System.Windows.Forms.Label()
        Me.t7 = New System.Windows.Forms.Label()
        Me.p14 = New System.Windows.Forms.Label()
        Me.r14 = New System.Windows.Forms.Label()
        Me.p13 = New System.Windows.Forms.Label()
        Me.r13 = New System.Windows.Forms.Label()
        Me.p12 = New System.Windows.Forms.Label()
        Me.r12 = New System.Windows.Forms.Label()
        Me.t6 = New System.Windows.Forms.Label()
        Me.p11 = New System.Windows.Forms.Label()
        Me.r11 = New System.Windows.Forms.Label()
        Me.rem3 = New System.Windows.Forms.Label()
        Me.p10 = New System.Windows.Forms.Label()
        Me.r10 = New System.Windows.Forms.Label()
        Me.t5 = New System.Windows.Forms.Label()
        Me.p9 = New System.Windows.Forms.Label()
        Me.r9 = New System.Windows.Forms.Label()
        Me.p8 = New System.Windows.Forms.Label()
        Me.r8 = New System.Windows.Forms.Label()
        Me.t4 = New System.Windows.Forms.Label()
        Me.p7 = New System.Windows.Forms.Label()
        Me.r7 = New System.Windows.Forms.Label()
        Me.rem2 = New System.Windows.Forms.Label()
        Me.p6 = New System.Windows.Forms.Label()
        Me.r6 = New System.Windows.Forms.Label()
        Me.t3 = New System.Windows.Forms.Label()
        Me.p5 = New System.Windows.Forms.Label()
        Me.r5 = New System.Windows.Forms.Label()
        Me.p4 = New System.Windows.Forms.Label()
        Me.r4 = New System.Windows.Forms.Label()
        Me.t2 = New System.Windows.Forms.Label()
        Me.p3 = New System.Windows.Forms.Label()
        Me.r3 = New System.Windows.Forms.Label()
        Me.rem1 = New System.Windows.Forms.Label()
        Me.p2 = New System.Windows.Forms.Label()
        Me.r2 = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.barangay = New System.Windows.Forms.ComboBox()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Showing by Purok"
        '
        't1
        '
        Me.t1.AutoSize = True
        Me.t1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.Navy
        Me.t1.Location = New System.Drawing.Point(334, 123)
        Me.t1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(18, 19)
        Me.t1.TabIndex = 1
        Me.t1.Text = "0"
        '
        'r1
        '
        Me.r1.AutoSize = True
        Me.r1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1.ForeColor = System.Drawing.Color.Navy
        Me.r1.Location = New System.Drawing.Point(445, 123)
        Me.r1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(18, 19)
        Me.r1.TabIndex = 1
        Me.r1.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.rem18)
        Me.Panel1.Controls.Add(Me.rem17)
        Me.Panel1.Controls.Add(Me.rem16)
        Me.Panel1.Controls.Add(Me.rem15)
        Me.Panel1.Controls.Add(Me.rem14)
        Me.Panel1.Controls.Add(Me.rem13)
        Me.Panel1.Controls.Add(Me.rem12)
        Me.Panel1.Controls.Add(Me.rem11)
        Me.Panel1.Controls.Add(Me.rem10)
        Me.Panel1.Controls.Add(Me.rem9)
        Me.Panel1.Controls.Add(Me.t18)
        Me.Panel1.Controls.Add(Me.t17)
        Me.Panel1.Controls.Add(Me.rem8)
        Me.Panel1.Controls.Add(Me.t16)
        Me.Panel1.Controls.Add(Me.t15)
        Me.Panel1.Controls.Add(Me.rem7)
        Me.Panel1.Controls.Add(Me.t14)
        Me.Panel1.Controls.Add(Me.t13)
        Me.Panel1.Controls.Add(Me.t12)
        Me.Panel1.Controls.Add(Me.rem6)
        Me.Panel1.Controls.Add(Me.t11)
        Me.Panel1.Controls.Add(Me.t10)
        Me.Panel1.Controls.Add(Me.rem5)
        Me.Panel1.Controls.Add(Me.t9)
        Me.Panel1.Controls.Add(Me.p18)
        Me.Panel1.Controls.Add(Me.r18)
        Me.Panel1.Controls.Add(Me.p17)
        Me.Panel1.Controls.Add(Me.r17)
        Me.Panel1.Controls.Add(Me.t8)
        Me.Panel1.Controls.Add(Me.p16)
        Me.Panel1.Controls.Add(Me.r16)
        Me.Panel1.Controls.Add(Me.rem4)
        Me.Panel1.Controls.Add(Me.p15)
        Me.Panel1.Controls.Add(Me.r15)
        Me.Panel1.Controls.Add(Me.t7)
        Me.Panel1.Controls.Add(Me.p14)
        Me.Panel1.Controls.Add(Me.r14)
        Me.Panel1.Controls.Add(Me.p13)
        Me.Panel1.Controls.Add(Me.r13)
        Me.Panel1.Controls.Add(Me.p12)
        Me.Panel1.Controls.Add(Me.r12)
        Me.Panel1.Controls.Add(Me.t6)
        Me.Panel1.Controls.Add(Me.p11)
        Me.Panel1.Controls.Add(Me.r11)
        Me.Panel1.Controls.Add(Me.rem3)
        Me.Panel1.Controls.Add(Me.p10)
        Me.Panel1.Controls.Add(Me.r10)
        Me.Panel1.Controls.Add(Me.t5)
        Me.Panel1.Controls.Add(Me.p9)
        Me.Panel1.Controls.Add(Me.r9)
        Me.Panel1.Controls.Add(Me.p8)
        Me.Panel1.Controls.Add(Me.r8)
        Me.Panel1.Controls.Add(Me.t4)
        Me.Panel1.Controls.Add(Me.p7)
        Me.Panel1.Controls.Add(Me.r7)
        Me.Panel1.Controls.Add(Me.rem2)
        Me.Panel1.Controls.Add(Me.p6)
        Me.Panel1.Controls.Add(Me.r6)
        Me.Panel1.Controls.Add(Me.t3)
        Me.Panel1.Controls.Add(Me.p5)
        Me.Panel1.Controls.Add(Me.r5)
        Me.Panel1.Controls.Add(Me.p4)
        Me.Panel1.Controls.Add(Me.r4)
        Me.Panel1.Controls.Add(Me.t2)
        Me.Panel1.Controls.Add(Me.p3)
        Me.Panel1.Controls.Add(Me.r3)
        Me.Panel1.Controls.Add(Me.rem1)
        Me.Panel1.Controls.Add(Me.p2)
        Me.Panel1.Controls.Add(Me.r2)
        Me.Panel1.Controls.Add(Me.t1)
        Me.Panel1.Controls.Add(Me.p1)
        Me.Panel1.Controls.Add(Me.r1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(764, 586)
        Me.Panel1.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(94, 93)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(235, 448)
        Me.DataGridView1.TabIndex = 6
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(13, 46)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "Include Leaders"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 129)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 29)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(13, 93)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 31)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Refresh"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(613, 65)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 19)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "REMAINING"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(445, 65)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "RECRUITES"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(334, 65)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 19)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "TOTAL"
        '
        'rem18
        '
        Me.rem18.AutoSize = True
        Me.rem18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem18.ForeColor = System.Drawing.Color.Purple
        Me.rem18.Location = New System.Drawing.Point(613, 496)
        Me.rem18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem18.Name = "rem18"
        Me.rem18.Size = New System.Drawing.Size(18, 19)
        Me.rem18.TabIndex = 1
        Me.rem18.Text = "0"
        '
        'rem17
        '
        Me.rem17.AutoSize = True
        Me.rem17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rem17.Location = New System.Drawing.Point(613, 475)
        Me.rem17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem17.Name = "rem17"
        Me.rem17.Size = New System.Drawing.Size(18, 19)
        Me.rem17.TabIndex = 1
        Me.rem17.Text = "0"
        '
        'rem16
        '
        Me.rem16.AutoSize = True
        Me.rem16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem16.ForeColor = System.Drawing.Color.Maroon
        Me.rem16.Location = New System.Drawing.Point(613, 453)
        Me.rem16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem16.Name = "rem16"
        Me.rem16.Size = New System.Drawing.Size(18, 19)
        Me.rem16.TabIndex = 1
        Me.rem16.Text = "0"
        '
        'rem15
        '
        Me.rem15.AutoSize = True
        Me.rem15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem15.ForeColor = System.Drawing.Color.Olive
        Me.rem15.Location = New System.Drawing.Point(613, 431)
        Me.rem15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem15.Name = "rem15"
        Me.rem15.Size = New System.Drawing.Size(18, 19)
        Me.rem15.TabIndex = 1
        Me.rem15.Text = "0"
        '
        'rem14
        '
        Me.rem14.AutoSize = True
        Me.rem14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rem14.Location = New System.Drawing.Point(613, 410)
        Me.rem14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem14.Name = "rem14"
        Me.rem14.Size = New System.Drawing.Size(18, 19)
        Me.rem14.TabIndex = 1
        Me.rem14.Text = "0"
        '
        'rem13
        '
        Me.rem13.AutoSize = True
        Me.rem13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rem13.Location = New System.Drawing.Point(613, 388)
        Me.rem13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem13.Name = "rem13"
        Me.rem13.Size = New System.Drawing.Size(18, 19)
        Me.rem13.TabIndex = 1
        Me.rem13.Text = "0"
        '
        'rem12
        '
        Me.rem12.AutoSize = True
        Me.rem12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem12.ForeColor = System.Drawing.Color.Purple
        Me.rem12.Location = New System.Drawing.Point(613, 367)
        Me.rem12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem12.Name = "rem12"
        Me.rem12.Size = New System.Drawing.Size(18, 19)
        Me.rem12.TabIndex = 1
        Me.rem12.Text = "0"
        '
        'rem11
        '
        Me.rem11.AutoSize = True
        Me.rem11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem11.ForeColor = System.Drawing.Color.Green
        Me.rem11.Location = New System.Drawing.Point(613, 345)
        Me.rem11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem11.Name = "rem11"
        Me.rem11.Size = New System.Drawing.Size(18, 19)
        Me.rem11.TabIndex = 1
        Me.rem11.Text = "0"
        '
        'rem10
        '
        Me.rem10.AutoSize = True
        Me.rem10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rem10.Location = New System.Drawing.Point(613, 323)
        Me.rem10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem10.Name = "rem10"
        Me.rem10.Size = New System.Drawing.Size(18, 19)
        Me.rem10.TabIndex = 1
        Me.rem10.Text = "0"
        '
        'rem9
        '
        Me.rem9.AutoSize = True
        Me.rem9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rem9.Location = New System.Drawing.Point(613, 301)
        Me.rem9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem9.Name = "rem9"
        Me.rem9.Size = New System.Drawing.Size(18, 19)
        Me.rem9.TabIndex = 1
        Me.rem9.Text = "0"
        '
        't18
        '
        Me.t18.AutoSize = True
        Me.t18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t18.ForeColor = System.Drawing.Color.Purple
        Me.t18.Location = New System.Drawing.Point(334, 495)
        Me.t18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t18.Name = "t18"
        Me.t18.Size = New System.Drawing.Size(18, 19)
        Me.t18.TabIndex = 1
        Me.t18.Text = "0"
        '
        't17
        '
        Me.t17.AutoSize = True
        Me.t17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.t17.Location = New System.Drawing.Point(334, 474)
        Me.t17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t17.Name = "t17"
        Me.t17.Size = New System.Drawing.Size(18, 19)
        Me.t17.TabIndex = 1
        Me.t17.Text = "0"
        '
        'rem8
        '
        Me.rem8.AutoSize = True
        Me.rem8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem8.ForeColor = System.Drawing.Color.Navy
        Me.rem8.Location = New System.Drawing.Point(613, 279)
        Me.rem8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem8.Name = "rem8"
        Me.rem8.Size = New System.Drawing.Size(18, 19)
        Me.rem8.TabIndex = 1
        Me.rem8.Text = "0"
        '
        't16
        '
        Me.t16.AutoSize = True
        Me.t16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t16.ForeColor = System.Drawing.Color.Maroon
        Me.t16.Location = New System.Drawing.Point(334, 452)
        Me.t16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t16.Name = "t16"
        Me.t16.Size = New System.Drawing.Size(18, 19)
        Me.t16.TabIndex = 1
        Me.t16.Text = "0"
        '
        't15
        '
        Me.t15.AutoSize = True
        Me.t15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t15.ForeColor = System.Drawing.Color.Olive
        Me.t15.Location = New System.Drawing.Point(334, 430)
        Me.t15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t15.Name = "t15"
        Me.t15.Size = New System.Drawing.Size(18, 19)
        Me.t15.TabIndex = 1
        Me.t15.Text = "0"
        '
        'rem7
        '
        Me.rem7.AutoSize = True
        Me.rem7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rem7.Location = New System.Drawing.Point(613, 257)
        Me.rem7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem7.Name = "rem7"
        Me.rem7.Size = New System.Drawing.Size(18, 19)
        Me.rem7.TabIndex = 1
        Me.rem7.Text = "0"
        '
        't14
        '
        Me.t14.AutoSize = True
        Me.t14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t14.Location = New System.Drawing.Point(334, 409)
        Me.t14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t14.Name = "t14"
        Me.t14.Size = New System.Drawing.Size(18, 19)
        Me.t14.TabIndex = 1
        Me.t14.Text = "0"
        '
        't13
        '
        Me.t13.AutoSize = True
        Me.t13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.t13.Location = New System.Drawing.Point(334, 387)
        Me.t13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t13.Name = "t13"
        Me.t13.Size = New System.Drawing.Size(18, 19)
        Me.t13.TabIndex = 1
        Me.t13.Text = "0"
        '
        't12
        '
        Me.t12.AutoSize = True
        Me.t12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t12.ForeColor = System.Drawing.Color.Purple
        Me.t12.Location = New System.Drawing.Point(334, 366)
        Me.t12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(18, 19)
        Me.t12.TabIndex = 1
        Me.t12.Text = "0"
        '
        'rem6
        '
        Me.rem6.AutoSize = True
        Me.rem6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rem6.Location = New System.Drawing.Point(613, 235)
        Me.rem6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem6.Name = "rem6"
        Me.rem6.Size = New System.Drawing.Size(18, 19)
        Me.rem6.TabIndex = 1
        Me.rem6.Text = "0"
        '
        't11
        '
        Me.t11.AutoSize = True
        Me.t11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11.ForeColor = System.Drawing.Color.Green
        Me.t11.Location = New System.Drawing.Point(334, 344)
        Me.t11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(18, 19)
        Me.t11.TabIndex = 1
        Me.t11.Text = "0"
        '
        't10
        '
        Me.t10.AutoSize = True
        Me.t10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t10.Location = New System.Drawing.Point(334, 322)
        Me.t10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(18, 19)
        Me.t10.TabIndex = 1
        Me.t10.Text = "0"
        '
        'rem5
        '
        Me.rem5.AutoSize = True
        Me.rem5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem5.ForeColor = System.Drawing.Color.Maroon
        Me.rem5.Location = New System.Drawing.Point(613, 213)
        Me.rem5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem5.Name = "rem5"
        Me.rem5.Size = New System.Drawing.Size(18, 19)
        Me.rem5.TabIndex = 1
        Me.rem5.Text = "0"
        '
        't9
        '
        Me.t9.AutoSize = True
        Me.t9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.t9.Location = New System.Drawing.Point(334, 300)
        Me.t9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(18, 19)
        Me.t9.TabIndex = 1
        Me.t9.Text = "0"
        '
        'p18
        '
        Me.p18.AutoSize = True
        Me.p18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p18.ForeColor = System.Drawing.Color.Purple
        Me.p18.Location = New System.Drawing.Point(522, 495)
        Me.p18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p18.Name = "p18"
        Me.p18.Size = New System.Drawing.Size(18, 19)
        Me.p18.TabIndex = 1
        Me.p18.Text = "0"
        '
        'r18
        '
        Me.r18.AutoSize = True
        Me.r18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r18.ForeColor = System.Drawing.Color.Purple
        Me.r18.Location = New System.Drawing.Point(445, 495)
        Me.r18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r18.Name = "r18"
        Me.r18.Size = New System.Drawing.Size(18, 19)
        Me.r18.TabIndex = 1
        Me.r18.Text = "0"
        '
        'p17
        '
        Me.p17.AutoSize = True
        Me.p17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p17.Location = New System.Drawing.Point(522, 474)
        Me.p17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p17.Name = "p17"
        Me.p17.Size = New System.Drawing.Size(18, 19)
        Me.p17.TabIndex = 1
        Me.p17.Text = "0"
        '
        'r17
        '
        Me.r17.AutoSize = True
        Me.r17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.r17.Location = New System.Drawing.Point(445, 474)
        Me.r17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r17.Name = "r17"
        Me.r17.Size = New System.Drawing.Size(18, 19)
        Me.r17.TabIndex = 1
        Me.r17.Text = "0"
        '
        't8
        '
        Me.t8.AutoSize = True
        Me.t8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8.ForeColor = System.Drawing.Color.Navy
        Me.t8.Location = New System.Drawing.Point(334, 278)
        Me.t8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(18, 19)
        Me.t8.TabIndex = 1
        Me.t8.Text = "0"
        '
        'p16
        '
        Me.p16.AutoSize = True
        Me.p16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p16.ForeColor = System.Drawing.Color.Maroon
        Me.p16.Location = New System.Drawing.Point(522, 452)
        Me.p16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p16.Name = "p16"
        Me.p16.Size = New System.Drawing.Size(18, 19)
        Me.p16.TabIndex = 1
        Me.p16.Text = "0"
        '
        'r16
        '
        Me.r16.AutoSize = True
        Me.r16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r16.ForeColor = System.Drawing.Color.Maroon
        Me.r16.Location = New System.Drawing.Point(445, 452)
        Me.r16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r16.Name = "r16"
        Me.r16.Size = New System.Drawing.Size(18, 19)
        Me.r16.TabIndex = 1
        Me.r16.Text = "0"
        '
        'rem4
        '
        Me.rem4.AutoSize = True
        Me.rem4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem4.ForeColor = System.Drawing.Color.Purple
        Me.rem4.Location = New System.Drawing.Point(613, 191)
        Me.rem4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem4.Name = "rem4"
        Me.rem4.Size = New System.Drawing.Size(18, 19)
        Me.rem4.TabIndex = 1
        Me.rem4.Text = "0"
        '
        'p15
        '
        Me.p15.AutoSize = True
        Me.p15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p15.ForeColor = System.Drawing.Color.Olive
        Me.p15.Location = New System.Drawing.Point(522, 430)
        Me.p15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p15.Name = "p15"
        Me.p15.Size = New System.Drawing.Size(18, 19)
        Me.p15.TabIndex = 1
        Me.p15.Text = "0"
        '
        'r15
        '
        Me.r15.AutoSize = True
        Me.r15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r15.ForeColor = System.Drawing.Color.Olive
        Me.r15.Location = New System.Drawing.Point(445, 430)
        Me.r15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r15.Name = "r15"
        Me.r15.Size = New System.Drawing.Size(18, 19)
        Me.r15.TabIndex = 1
        Me.r15.Text = "0"
        '
        't7
        '
        Me.t7.AutoSize = True
        Me.t7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t7.Location = New System.Drawing.Point(334, 256)
        Me.t7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(18, 19)
        Me.t7.TabIndex = 1
        Me.t7.Text = "0"
        '
        'p14
        '
        Me.p14.AutoSize = True
        Me.p14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p14.Location = New System.Drawing.Point(522, 409)
        Me.p14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p14.Name = "p14"
        Me.p14.Size = New System.Drawing.Size(18, 19)
        Me.p14.TabIndex = 1
        Me.p14.Text = "0"
        '
        'r14
        '
        Me.r14.AutoSize = True
        Me.r14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r14.Location = New System.Drawing.Point(445, 409)
        Me.r14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r14.Name = "r14"
        Me.r14.Size = New System.Drawing.Size(18, 19)
        Me.r14.TabIndex = 1
        Me.r14.Text = "0"
        '
        'p13
        '
        Me.p13.AutoSize = True
        Me.p13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p13.Location = New System.Drawing.Point(522, 387)
        Me.p13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p13.Name = "p13"
        Me.p13.Size = New System.Drawing.Size(18, 19)
        Me.p13.TabIndex = 1
        Me.p13.Text = "0"
        '
        'r13
        '
        Me.r13.AutoSize = True
        Me.r13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.r13.Location = New System.Drawing.Point(445, 387)
        Me.r13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r13.Name = "r13"
        Me.r13.Size = New System.Drawing.Size(18, 19)
        Me.r13.TabIndex = 1
        Me.r13.Text = "0"
        '
        'p12
        '
        Me.p12.AutoSize = True
        Me.p12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p12.ForeColor = System.Drawing.Color.Purple
        Me.p12.Location = New System.Drawing.Point(522, 366)
        Me.p12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p12.Name = "p12"
        Me.p12.Size = New System.Drawing.Size(18, 19)
        Me.p12.TabIndex = 1
        Me.p12.Text = "0"
        '
        'r12
        '
        Me.r12.AutoSize = True
        Me.r12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r12.ForeColor = System.Drawing.Color.Purple
        Me.r12.Location = New System.Drawing.Point(445, 366)
        Me.r12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r12.Name = "r12"
        Me.r12.Size = New System.Drawing.Size(18, 19)
        Me.r12.TabIndex = 1
        Me.r12.Text = "0"
        '
        't6
        '
        Me.t6.AutoSize = True
        Me.t6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t6.Location = New System.Drawing.Point(334, 234)
        Me.t6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(18, 19)
        Me.t6.TabIndex = 1
        Me.t6.Text = "0"
        '
        'p11
        '
        Me.p11.AutoSize = True
        Me.p11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p11.ForeColor = System.Drawing.Color.Green
        Me.p11.Location = New System.Drawing.Point(522, 344)
        Me.p11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p11.Name = "p11"
        Me.p11.Size = New System.Drawing.Size(18, 19)
        Me.p11.TabIndex = 1
        Me.p11.Text = "0"
        '
        'r11
        '
        Me.r11.AutoSize = True
        Me.r11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r11.ForeColor = System.Drawing.Color.Green
        Me.r11.Location = New System.Drawing.Point(445, 344)
        Me.r11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r11.Name = "r11"
        Me.r11.Size = New System.Drawing.Size(18, 19)
        Me.r11.TabIndex = 1
        Me.r11.Text = "0"
        '
        'rem3
        '
        Me.rem3.AutoSize = True
        Me.rem3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rem3.Location = New System.Drawing.Point(613, 169)
        Me.rem3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem3.Name = "rem3"
        Me.rem3.Size = New System.Drawing.Size(18, 19)
        Me.rem3.TabIndex = 1
        Me.rem3.Text = "0"
        '
        'p10
        '
        Me.p10.AutoSize = True
        Me.p10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p10.Location = New System.Drawing.Point(522, 322)
        Me.p10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(18, 19)
        Me.p10.TabIndex = 1
        Me.p10.Text = "0"
        '
        'r10
        '
        Me.r10.AutoSize = True
        Me.r10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r10.Location = New System.Drawing.Point(445, 322)
        Me.r10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r10.Name = "r10"
        Me.r10.Size = New System.Drawing.Size(18, 19)
        Me.r10.TabIndex = 1
        Me.r10.Text = "0"
        '
        't5
        '
        Me.t5.AutoSize = True
        Me.t5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.ForeColor = System.Drawing.Color.Maroon
        Me.t5.Location = New System.Drawing.Point(334, 212)
        Me.t5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(18, 19)
        Me.t5.TabIndex = 1
        Me.t5.Text = "0"
        '
        'p9
        '
        Me.p9.AutoSize = True
        Me.p9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p9.Location = New System.Drawing.Point(522, 300)
        Me.p9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(18, 19)
        Me.p9.TabIndex = 1
        Me.p9.Text = "0"
        '
        'r9
        '
        Me.r9.AutoSize = True
        Me.r9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.r9.Location = New System.Drawing.Point(445, 300)
        Me.r9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r9.Name = "r9"
        Me.r9.Size = New System.Drawing.Size(18, 19)
        Me.r9.TabIndex = 1
        Me.r9.Text = "0"
        '
        'p8
        '
        Me.p8.AutoSize = True
        Me.p8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p8.ForeColor = System.Drawing.Color.Navy
        Me.p8.Location = New System.Drawing.Point(522, 278)
        Me.p8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(18, 19)
        Me.p8.TabIndex = 1
        Me.p8.Text = "0"
        '
        'r8
        '
        Me.r8.AutoSize = True
        Me.r8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8.ForeColor = System.Drawing.Color.Navy
        Me.r8.Location = New System.Drawing.Point(445, 278)
        Me.r8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r8.Name = "r8"
        Me.r8.Size = New System.Drawing.Size(18, 19)
        Me.r8.TabIndex = 1
        Me.r8.Text = "0"
        '
        't4
        '
        Me.t4.AutoSize = True
        Me.t4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.ForeColor = System.Drawing.Color.Purple
        Me.t4.Location = New System.Drawing.Point(334, 190)
        Me.t4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(18, 19)
        Me.t4.TabIndex = 1
        Me.t4.Text = "0"
        '
        'p7
        '
        Me.p7.AutoSize = True
        Me.p7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p7.Location = New System.Drawing.Point(522, 256)
        Me.p7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(18, 19)
        Me.p7.TabIndex = 1
        Me.p7.Text = "0"
        '
        'r7
        '
        Me.r7.AutoSize = True
        Me.r7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r7.Location = New System.Drawing.Point(445, 256)
        Me.r7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r7.Name = "r7"
        Me.r7.Size = New System.Drawing.Size(18, 19)
        Me.r7.TabIndex = 1
        Me.r7.Text = "0"
        '
        'rem2
        '
        Me.rem2.AutoSize = True
        Me.rem2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem2.ForeColor = System.Drawing.Color.Green
        Me.rem2.Location = New System.Drawing.Point(613, 146)
        Me.rem2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem2.Name = "rem2"
        Me.rem2.Size = New System.Drawing.Size(18, 19)
        Me.rem2.TabIndex = 1
        Me.rem2.Text = "0"
        '
        'p6
        '
        Me.p6.AutoSize = True
        Me.p6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p6.Location = New System.Drawing.Point(522, 234)
        Me.p6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(18, 19)
        Me.p6.TabIndex = 1
        Me.p6.Text = "0"
        '
        'r6
        '
        Me.r6.AutoSize = True
        Me.r6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r6.Location = New System.Drawing.Point(445, 234)
        Me.r6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r6.Name = "r6"
        Me.r6.Size = New System.Drawing.Size(18, 19)
        Me.r6.TabIndex = 1
        Me.r6.Text = "0"
        '
        't3
        '
        Me.t3.AutoSize = True
        Me.t3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t3.Location = New System.Drawing.Point(334, 168)
        Me.t3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(18, 19)
        Me.t3.TabIndex = 1
        Me.t3.Text = "0"
        '
        'p5
        '
        Me.p5.AutoSize = True
        Me.p5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p5.ForeColor = System.Drawing.Color.Maroon
        Me.p5.Location = New System.Drawing.Point(522, 212)
        Me.p5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(18, 19)
        Me.p5.TabIndex = 1
        Me.p5.Text = "0"
        '
        'r5
        '
        Me.r5.AutoSize = True
        Me.r5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5.ForeColor = System.Drawing.Color.Maroon
        Me.r5.Location = New System.Drawing.Point(445, 212)
        Me.r5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(18, 19)
        Me.r5.TabIndex = 1
        Me.r5.Text = "0"
        '
        'p4
        '
        Me.p4.AutoSize = True
        Me.p4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p4.ForeColor = System.Drawing.Color.Purple
        Me.p4.Location = New System.Drawing.Point(522, 190)
        Me.p4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(18, 19)
        Me.p4.TabIndex = 1
        Me.p4.Text = "0"
        '
        'r4
        '
        Me.r4.AutoSize = True
        Me.r4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4.ForeColor = System.Drawing.Color.Purple
        Me.r4.Location = New System.Drawing.Point(445, 190)
        Me.r4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r4.Name = "r4"
        Me.r4.Size = New System.Drawing.Size(18, 19)
        Me.r4.TabIndex = 1
        Me.r4.Text = "0"
        '
        't2
        '
        Me.t2.AutoSize = True
        Me.t2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.Green
        Me.t2.Location = New System.Drawing.Point(334, 145)
        Me.t2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(18, 19)
        Me.t2.TabIndex = 1
        Me.t2.Text = "0"
        '
        'p3
        '
        Me.p3.AutoSize = True
        Me.p3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p3.Location = New System.Drawing.Point(522, 168)
        Me.p3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(18, 19)
        Me.p3.TabIndex = 1
        Me.p3.Text = "0"
        '
        'r3
        '
        Me.r3.AutoSize = True
        Me.r3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r3.Location = New System.Drawing.Point(445, 168)
        Me.r3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(18, 19)
        Me.r3.TabIndex = 1
        Me.r3.Text = "0"
        '
        'rem1
        '
        Me.rem1.AutoSize = True
        Me.rem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rem1.ForeColor = System.Drawing.Color.Navy
        Me.rem1.Location = New System.Drawing.Point(613, 124)
        Me.rem1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.rem1.Name = "rem1"
        Me.rem1.Size = New System.Drawing.Size(18, 19)
        Me.rem1.TabIndex = 1
        Me.rem1.Text = "0"
        '
        'p2
        '
        Me.p2.AutoSize = True
        Me.p2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2.ForeColor = System.Drawing.Color.Green
        Me.p2.Location = New System.Drawing.Point(522, 145)
        Me.p2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(18, 19)
        Me.p2.TabIndex = 1
        Me.p2.Text = "0"
        '
        'r2
        '
        Me.r2.AutoSize = True
        Me.r2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2.ForeColor = System.Drawing.Color.Green
        Me.r2.Location = New System.Drawing.Point(445, 145)
        Me.r2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(18, 19)
        Me.r2.TabIndex = 1
        Me.r2.Text = "0"
        '
        'p1
        '
        Me.p1.AutoSize = True
        Me.p1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1.ForeColor = System.Drawing.Color.Navy
        Me.p1.Location = New System.Drawing.Point(522, 123)
        Me.p1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(18, 19)
        Me.p1.TabIndex = 1
        Me.p1.Text = "0"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Controls.Add(Me.barangay)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(764, 41)
        Me.Panel2.TabIndex = 2
        '
        'barangay
        '
        Me.barangay.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barangay.FormattingEnabled = True
        Me.barangay.Location = New System.Drawing.Point(257, 6)
        Me.barangay.Name = "barangay"
        Me.barangay.Size = New System.Drawing.Size(274, 28)
        Me.barangay.TabIndex = 6
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(237, 522)
        Me.Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(67, 19)
        Me.Label94.TabIndex = 7
        Me.Label94.Text = "TOTAL:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(696, 523)
        Me.Label95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 19)
        Me.Label95.TabIndex = 8
        Me.Label95.Text = "0"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(613, 523)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(18, 19)
        Me.Label93.TabIndex = 9
        Me.Label93.Text = "0"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(334, 522)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(18, 19)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "0"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(522, 522)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(18, 19)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "0"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(445, 522)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(18, 19)
        Me.Label90.TabIndex = 12
        Me.Label90.Text = "0"
        '
        'databypurok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(764, 586)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "databypurok"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATA"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
