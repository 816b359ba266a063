Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ProgressBar16 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar15 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar14 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar13 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar12 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar11 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar10 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.tempmax16 = New System.Windows.Forms.Label()
        Me.tempmax15 = New System.Windows.Forms.Label()
        Me.tempmin16 = New System.Windows.Forms.Label()
        Me.tempmin15 = New System.Windows.Forms.Label()
        Me.temp16 = New System.Windows.Forms.Label()
        Me.temp15 = New System.Windows.Forms.Label()
        Me.lbcore16 = New System.Windows.Forms.Label()
        Me.lbcore15 = New System.Windows.Forms.Label()
        Me.tempmax14 = New System.Windows.Forms.Label()
        Me.tempmin14 = New System.Windows.Forms.Label()
        Me.temp14 = New System.Windows.Forms.Label()
        Me.lbcore14 = New System.Windows.Forms.Label()
        Me.tempmax13 = New System.Windows.Forms.Label()
        Me.tempmin13 = New System.Windows.Forms.Label()
        Me.temp13 = New System.Windows.Forms.Label()
        Me.lbcore13 = New System.Windows.Forms.Label()
        Me.tempmax12 = New System.Windows.Forms.Label()
        Me.tempmin12 = New System.Windows.Forms.Label()
        Me.temp12 = New System.Windows.Forms.Label()
        Me.lbcore12 = New System.Windows.Forms.Label()
        Me.tempmax11 = New System.Windows.Forms.Label()
        Me.tempmin11 = New System.Windows.Forms.Label()
        Me.temp11 = New System.Windows.Forms.Label()
        Me.lbcore11 = New System.Windows.Forms.Label()
        Me.tempmax10 = New System.Windows.Forms.Label()
        Me.tempmin10 = New System.Windows.Forms.Label()
        Me.temp10 = New System.Windows.Forms.Label()
        Me.lbcore10 = New System.Windows.Forms.Label()
        Me.tempmax9 = New System.Windows.Forms.Label()
        Me.tempmin9 = New System.Windows.Forms.Label()
        Me.temp9 = New System.Windows.Forms.Label()
        Me.lbcore9 = New System.Windows.Forms.Label()
        Me.tempmax8 = New System.Windows.Forms.Label()
        Me.tempmin8 = New System.Windows.Forms.Label()
        Me.temp8 = New System.Windows.Forms.Label()
        Me.lbcore8 = New System.Windows.Forms.Label()
        Me.tempmax7 = New System.Windows.Forms.Label()
        Me.tempmin7 = New System.Windows.Forms.Label()
        Me.temp7 = New System.Windows.Forms.Label()
        Me.lbcore7 = New System.Windows.Forms.Label()
        Me.tempmax6 = New System.Windows.Forms.Label()
        Me.tempmin6 = New System.Windows.Forms.Label()
        Me.temp6 = New System.Windows.Forms.Label()
        Me.lbcore6 = New System.Windows.Forms.Label()
        Me.tempmax5 = New System.Windows.Forms.Label()
        Me.tempmin5 = New System.Windows.Forms.Label()
        Me.temp5 = New System.Windows.Forms.Label()
        Me.lbcore5 = New System.Windows.Forms.Label()
        Me.tempmax4 = New System.Windows.Forms.Label()
        Me.tempmin4 = New System.Windows.Forms.Label()
        Me.temp4 = New System.Windows.Forms.Label()
        Me.lbcore4 = New System.Windows.Forms.Label()
        Me.tempmax3 = New System.Windows.Forms.Label()
        Me.tempmin3 = New System.Windows.Forms.Label()
        Me.temp3 = New System.Windows.Forms.Label()
        Me.lbcore3 = New System.Windows.Forms.Label()
        Me.tempmax2 = New System.Windows.Forms.Label()
        Me.tempmin2 = New System.Windows.Forms.Label()
        Me.temp2 = New System.Windows.Forms.Label()
        Me.lbcore2 = New System.Windows.Forms.Label()
        Me.tempmax1 = New System.Windows.Forms.Label()
        Me.tempmin1 = New System.Windows.Forms.Label()
        Me.temp1 = New System.Windows.Forms.Label()
        Me.lbcore1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ProductVendor = New System.Windows.Forms.Label()
        Me.ProductString = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProductUUID = New System.Windows.Forms.Label()
        Me.ProductID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Bioscaption = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BiosRelease = New System.Windows.Forms.Label()
        Me.biosvendor = New System.Windows.Forms.Label()
        Me.SMBIOS = New System.Windows.Forms.Label()
        Me.biosversion = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.oslastboot = New System.Windows.Forms.Label()
        Me.osinstalled = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.osarchitecture = New System.Windows.Forms.Label()
        Me.osname = New System.Windows.Forms.Label()
        Me.osbuild = New System.Windows.Forms.Label()
        Me.osver = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.boardversion = New System.Windows.Forms.Label()
        Me.boardvendor = New System.Windows.Forms.Label()
        Me.boardserial = New System.Windows.Forms.Label()
        Me.boardproduct = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cpuname = New System.Windows.Forms.Label()
        Me.cpumaxclock = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cpucore = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cpuvendor = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cpusocket = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblfan = New System.Windows.Forms.Label()
        Me.ProgressBar17 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar18 = New System.Windows.Forms.ProgressBar()
        Me.lblmaxrpm = New System.Windows.Forms.Label()
        Me.lblcurrpm = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoScrollMargin = New System.Drawing.Size(2, 0)
        Me.Panel1.Controls.Add(Me.CheckBox16)
        Me.Panel1.Controls.Add(Me.CheckBox15)
        Me.Panel1.Controls.Add(Me.CheckBox14)
        Me.Panel1.Controls.Add(Me.CheckBox13)
        Me.Panel1.Controls.Add(Me.CheckBox12)
        Me.Panel1.Controls.Add(Me.CheckBox11)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.ProgressBar16)
        Me.Panel1.Controls.Add(Me.ProgressBar15)
        Me.Panel1.Controls.Add(Me.ProgressBar14)
        Me.Panel1.Controls.Add(Me.ProgressBar13)
        Me.Panel1.Controls.Add(Me.ProgressBar12)
        Me.Panel1.Controls.Add(Me.ProgressBar11)
        Me.Panel1.Controls.Add(Me.ProgressBar10)
        Me.Panel1.Controls.Add(Me.ProgressBar9)
        Me.Panel1.Controls.Add(Me.ProgressBar8)
        Me.Panel1.Controls.Add(Me.ProgressBar7)
        Me.Panel1.Controls.Add(Me.ProgressBar4)
        Me.Panel1.Controls.Add(Me.ProgressBar5)
        Me.Panel1.Controls.Add(Me.ProgressBar6)
        Me.Panel1.Controls.Add(Me.ProgressBar3)
        Me.Panel1.Controls.Add(Me.ProgressBar2)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.tempmax16)
        Me.Panel1.Controls.Add(Me.tempmax15)
        Me.Panel1.Controls.Add(Me.tempmin16)
        Me.Panel1.Controls.Add(Me.tempmin15)
        Me.Panel1.Controls.Add(Me.temp16)
        Me.Panel1.Controls.Add(Me.temp15)
        Me.Panel1.Controls.Add(Me.lbcore16)
        Me.Panel1.Controls.Add(Me.lbcore15)
        Me.Panel1.Controls.Add(Me.tempmax14)
        Me.Panel1.Controls.Add(Me.tempmin14)
        Me.Panel1.Controls.Add(Me.temp14)
        Me.Panel1.Controls.Add(Me.lbcore14)
        Me.Panel1.Controls.Add(Me.tempmax13)
        Me.Panel1.Controls.Add(Me.tempmin13)
        Me.Panel1.Controls.Add(Me.temp13)
        Me.Panel1.Controls.Add(Me.lbcore13)
        Me.Panel1.Controls.Add(Me.tempmax12)
        Me.Panel1.Controls.Add(Me.tempmin12)
        Me.Panel1.Controls.Add(Me.temp12)
        Me.Panel1.Controls.Add(Me.lbcore12)
        Me.Panel1.Controls.Add(Me.tempmax11)
        Me.Panel1.Controls.Add(Me.tempmin11)
        Me.Panel1.Controls.Add(Me.temp11)
        Me.Panel1.Controls.Add(Me.lbcore11)
        Me.Panel1.Controls.Add(Me.tempmax10)
        Me.Panel1.Controls.Add(Me.tempmin10)
        Me.Panel1.Controls.Add(Me.temp10)
        Me.Panel1.Controls.Add(Me.lbcore10)
        Me.Panel1.Controls.Add(Me.tempmax9)
        Me.Panel1.Controls.Add(Me.tempmin9)
        Me.Panel1.Controls.Add(Me.temp9)
        Me.Panel1.Controls.Add(Me.lbcore9)
        Me.Panel1.Controls.Add(Me.tempmax8)
        Me.Panel1.Controls.Add(Me.tempmin8)
        Me.Panel1.Controls.Add(Me.temp8)
        Me.Panel1.Controls.Add(Me.lbcore8)
        Me.Panel1.Controls.Add(Me.tempmax7)
        Me.Panel1.Controls.Add(Me.tempmin7)
        Me.Panel1.Controls.Add(Me.temp7)
        Me.Panel1.Controls.Add(Me.lbcore7)
        Me.Panel1.Controls.Add(Me.tempmax6)
        Me.Panel1.Controls.Add(Me.tempmin6)
        Me.Panel1.Controls.Add(Me.temp6)
        Me.Panel1.Controls.Add(Me.lbcore6)
        Me.Panel1.Controls.Add(Me.tempmax5)
        Me.Panel1.Controls.Add(Me.tempmin5)
        Me.Panel1.Controls.Add(Me.temp5)
        Me.Panel1.Controls.Add(Me.lbcore5)
        Me.Panel1.Controls.Add(Me.tempmax4)
        Me.Panel1.Controls.Add(Me.tempmin4)
        Me.Panel1.Controls.Add(Me.temp4)
        Me.Panel1.Controls.Add(Me.lbcore4)
        Me.Panel1.Controls.Add(Me.tempmax3)
        Me.Panel1.Controls.Add(Me.tempmin3)
        Me.Panel1.Controls.Add(Me.temp3)
        Me.Panel1.Controls.Add(Me.lbcore3)
        Me.Panel1.Controls.Add(Me.tempmax2)
        Me.Panel1.Controls.Add(Me.tempmin2)
        Me.Panel1.Controls.Add(Me.temp2)
        Me.Panel1.Controls.Add(Me.lbcore2)
        Me.Panel1.Controls.Add(Me.tempmax1)
        Me.Panel1.Controls.Add(Me.tempmin1)
        Me.Panel1.Controls.Add(Me.temp1)
        Me.Panel1.Controls.Add(Me.lbcore1)
        Me.Panel1.Location = New System.Drawing.Point(11, 198)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(372, 183)
        Me.Panel1.TabIndex = 1
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.Location = New System.Drawing.Point(7, 552)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 90
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.Location = New System.Drawing.Point(7, 516)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 89
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox14.Location = New System.Drawing.Point(7, 480)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 88
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox13.Location = New System.Drawing.Point(7, 444)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 87
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox12.Location = New System.Drawing.Point(7, 408)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 86
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox11.Location = New System.Drawing.Point(7, 372)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 85
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox10.Location = New System.Drawing.Point(7, 336)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 84
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox9.Location = New System.Drawing.Point(7, 300)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 83
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.Location = New System.Drawing.Point(7, 264)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 82
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.Location = New System.Drawing.Point(7, 228)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 81
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.Location = New System.Drawing.Point(7, 192)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 80
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.Location = New System.Drawing.Point(7, 156)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 79
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.Location = New System.Drawing.Point(7, 120)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 78
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.Location = New System.Drawing.Point(7, 84)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 77
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.Location = New System.Drawing.Point(7, 48)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 76
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.Location = New System.Drawing.Point(7, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ProgressBar16
        '
        Me.ProgressBar16.Location = New System.Drawing.Point(286, 540)
        Me.ProgressBar16.Name = "ProgressBar16"
        Me.ProgressBar16.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar16.TabIndex = 75
        '
        'ProgressBar15
        '
        Me.ProgressBar15.Location = New System.Drawing.Point(286, 504)
        Me.ProgressBar15.Name = "ProgressBar15"
        Me.ProgressBar15.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar15.TabIndex = 74
        '
        'ProgressBar14
        '
        Me.ProgressBar14.Location = New System.Drawing.Point(286, 468)
        Me.ProgressBar14.Name = "ProgressBar14"
        Me.ProgressBar14.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar14.TabIndex = 73
        '
        'ProgressBar13
        '
        Me.ProgressBar13.Location = New System.Drawing.Point(286, 432)
        Me.ProgressBar13.Name = "ProgressBar13"
        Me.ProgressBar13.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar13.TabIndex = 72
        '
        'ProgressBar12
        '
        Me.ProgressBar12.Location = New System.Drawing.Point(286, 396)
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.ProgressBar12.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar12.TabIndex = 71
        '
        'ProgressBar11
        '
        Me.ProgressBar11.Location = New System.Drawing.Point(286, 360)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar11.TabIndex = 70
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Location = New System.Drawing.Point(286, 324)
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar10.TabIndex = 69
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(286, 288)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar9.TabIndex = 68
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(286, 252)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar8.TabIndex = 67
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(286, 216)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar7.TabIndex = 66
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(286, 108)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar4.TabIndex = 65
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(286, 144)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar5.TabIndex = 64
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(286, 180)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar6.TabIndex = 63
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(286, 72)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar3.TabIndex = 62
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(286, 36)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar2.TabIndex = 61
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(286, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(65, 36)
        Me.ProgressBar1.TabIndex = 60
        '
        'tempmax16
        '
        Me.tempmax16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax16.ForeColor = System.Drawing.Color.Red
        Me.tempmax16.Location = New System.Drawing.Point(223, 540)
        Me.tempmax16.Name = "tempmax16"
        Me.tempmax16.Size = New System.Drawing.Size(63, 36)
        Me.tempmax16.TabIndex = 51
        Me.tempmax16.Text = "00,0"
        Me.tempmax16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax16.Visible = False
        '
        'tempmax15
        '
        Me.tempmax15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax15.ForeColor = System.Drawing.Color.Red
        Me.tempmax15.Location = New System.Drawing.Point(223, 504)
        Me.tempmax15.Name = "tempmax15"
        Me.tempmax15.Size = New System.Drawing.Size(63, 36)
        Me.tempmax15.TabIndex = 59
        Me.tempmax15.Text = "00,0"
        Me.tempmax15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax15.Visible = False
        '
        'tempmin16
        '
        Me.tempmin16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin16.ForeColor = System.Drawing.Color.Blue
        Me.tempmin16.Location = New System.Drawing.Point(160, 540)
        Me.tempmin16.Name = "tempmin16"
        Me.tempmin16.Size = New System.Drawing.Size(63, 36)
        Me.tempmin16.TabIndex = 50
        Me.tempmin16.Text = "00,0"
        Me.tempmin16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin16.Visible = False
        '
        'tempmin15
        '
        Me.tempmin15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin15.ForeColor = System.Drawing.Color.Blue
        Me.tempmin15.Location = New System.Drawing.Point(160, 504)
        Me.tempmin15.Name = "tempmin15"
        Me.tempmin15.Size = New System.Drawing.Size(63, 36)
        Me.tempmin15.TabIndex = 58
        Me.tempmin15.Text = "00,0"
        Me.tempmin15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin15.Visible = False
        '
        'temp16
        '
        Me.temp16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp16.Location = New System.Drawing.Point(97, 540)
        Me.temp16.Name = "temp16"
        Me.temp16.Size = New System.Drawing.Size(63, 36)
        Me.temp16.TabIndex = 49
        Me.temp16.Text = "00,0"
        Me.temp16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp16.Visible = False
        '
        'temp15
        '
        Me.temp15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp15.Location = New System.Drawing.Point(97, 504)
        Me.temp15.Name = "temp15"
        Me.temp15.Size = New System.Drawing.Size(63, 36)
        Me.temp15.TabIndex = 57
        Me.temp15.Text = "00,0"
        Me.temp15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp15.Visible = False
        '
        'lbcore16
        '
        Me.lbcore16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore16.Location = New System.Drawing.Point(3, 540)
        Me.lbcore16.Name = "lbcore16"
        Me.lbcore16.Size = New System.Drawing.Size(94, 36)
        Me.lbcore16.TabIndex = 48
        Me.lbcore16.Text = "Core #"
        Me.lbcore16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore16.Visible = False
        '
        'lbcore15
        '
        Me.lbcore15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore15.Location = New System.Drawing.Point(3, 504)
        Me.lbcore15.Name = "lbcore15"
        Me.lbcore15.Size = New System.Drawing.Size(94, 36)
        Me.lbcore15.TabIndex = 56
        Me.lbcore15.Text = "Core #"
        Me.lbcore15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore15.Visible = False
        '
        'tempmax14
        '
        Me.tempmax14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax14.ForeColor = System.Drawing.Color.Red
        Me.tempmax14.Location = New System.Drawing.Point(223, 468)
        Me.tempmax14.Name = "tempmax14"
        Me.tempmax14.Size = New System.Drawing.Size(63, 36)
        Me.tempmax14.TabIndex = 55
        Me.tempmax14.Text = "00,0"
        Me.tempmax14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax14.Visible = False
        '
        'tempmin14
        '
        Me.tempmin14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin14.ForeColor = System.Drawing.Color.Blue
        Me.tempmin14.Location = New System.Drawing.Point(160, 468)
        Me.tempmin14.Name = "tempmin14"
        Me.tempmin14.Size = New System.Drawing.Size(63, 36)
        Me.tempmin14.TabIndex = 54
        Me.tempmin14.Text = "00,0"
        Me.tempmin14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin14.Visible = False
        '
        'temp14
        '
        Me.temp14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp14.Location = New System.Drawing.Point(97, 468)
        Me.temp14.Name = "temp14"
        Me.temp14.Size = New System.Drawing.Size(63, 36)
        Me.temp14.TabIndex = 53
        Me.temp14.Text = "00,0"
        Me.temp14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp14.Visible = False
        '
        'lbcore14
        '
        Me.lbcore14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore14.Location = New System.Drawing.Point(3, 468)
        Me.lbcore14.Name = "lbcore14"
        Me.lbcore14.Size = New System.Drawing.Size(94, 36)
        Me.lbcore14.TabIndex = 52
        Me.lbcore14.Text = "Core #"
        Me.lbcore14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore14.Visible = False
        '
        'tempmax13
        '
        Me.tempmax13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax13.ForeColor = System.Drawing.Color.Red
        Me.tempmax13.Location = New System.Drawing.Point(223, 432)
        Me.tempmax13.Name = "tempmax13"
        Me.tempmax13.Size = New System.Drawing.Size(63, 36)
        Me.tempmax13.TabIndex = 51
        Me.tempmax13.Text = "00,0"
        Me.tempmax13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax13.Visible = False
        '
        'tempmin13
        '
        Me.tempmin13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin13.ForeColor = System.Drawing.Color.Blue
        Me.tempmin13.Location = New System.Drawing.Point(160, 432)
        Me.tempmin13.Name = "tempmin13"
        Me.tempmin13.Size = New System.Drawing.Size(63, 36)
        Me.tempmin13.TabIndex = 50
        Me.tempmin13.Text = "00,0"
        Me.tempmin13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin13.Visible = False
        '
        'temp13
        '
        Me.temp13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp13.Location = New System.Drawing.Point(97, 432)
        Me.temp13.Name = "temp13"
        Me.temp13.Size = New System.Drawing.Size(63, 36)
        Me.temp13.TabIndex = 49
        Me.temp13.Text = "00,0"
        Me.temp13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp13.Visible = False
        '
        'lbcore13
        '
        Me.lbcore13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore13.Location = New System.Drawing.Point(3, 432)
        Me.lbcore13.Name = "lbcore13"
        Me.lbcore13.Size = New System.Drawing.Size(94, 36)
        Me.lbcore13.TabIndex = 48
        Me.lbcore13.Text = "Core #"
        Me.lbcore13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore13.Visible = False
        '
        'tempmax12
        '
        Me.tempmax12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax12.ForeColor = System.Drawing.Color.Red
        Me.tempmax12.Location = New System.Drawing.Point(223, 396)
        Me.tempmax12.Name = "tempmax12"
        Me.tempmax12.Size = New System.Drawing.Size(63, 36)
        Me.tempmax12.TabIndex = 47
        Me.tempmax12.Text = "00,0"
        Me.tempmax12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax12.Visible = False
        '
        'tempmin12
        '
        Me.tempmin12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin12.ForeColor = System.Drawing.Color.Blue
        Me.tempmin12.Location = New System.Drawing.Point(160, 396)
        Me.tempmin12.Name = "tempmin12"
        Me.tempmin12.Size = New System.Drawing.Size(63, 36)
        Me.tempmin12.TabIndex = 46
        Me.tempmin12.Text = "00,0"
        Me.tempmin12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin12.Visible = False
        '
        'temp12
        '
        Me.temp12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp12.Location = New System.Drawing.Point(97, 396)
        Me.temp12.Name = "temp12"
        Me.temp12.Size = New System.Drawing.Size(63, 36)
        Me.temp12.TabIndex = 45
        Me.temp12.Text = "00,0"
        Me.temp12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp12.Visible = False
        '
        'lbcore12
        '
        Me.lbcore12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore12.Location = New System.Drawing.Point(3, 396)
        Me.lbcore12.Name = "lbcore12"
        Me.lbcore12.Size = New System.Drawing.Size(94, 36)
        Me.lbcore12.TabIndex = 44
        Me.lbcore12.Text = "Core #"
        Me.lbcore12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore12.Visible = False
        '
        'tempmax11
        '
        Me.tempmax11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax11.ForeColor = System.Drawing.Color.Red
        Me.tempmax11.Location = New System.Drawing.Point(223, 360)
        Me.tempmax11.Name = "tempmax11"
        Me.tempmax11.Size = New System.Drawing.Size(63, 36)
        Me.tempmax11.TabIndex = 43
        Me.tempmax11.Text = "00,0"
        Me.tempmax11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax11.Visible = False
        '
        'tempmin11
        '
        Me.tempmin11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin11.ForeColor = System.Drawing.Color.Blue
        Me.tempmin11.Location = New System.Drawing.Point(160, 360)
        Me.tempmin11.Name = "tempmin11"
        Me.tempmin11.Size = New System.Drawing.Size(63, 36)
        Me.tempmin11.TabIndex = 42
        Me.tempmin11.Text = "00,0"
        Me.tempmin11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin11.Visible = False
        '
        'temp11
        '
        Me.temp11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp11.Location = New System.Drawing.Point(97, 360)
        Me.temp11.Name = "temp11"
        Me.temp11.Size = New System.Drawing.Size(63, 36)
        Me.temp11.TabIndex = 41
        Me.temp11.Text = "00,0"
        Me.temp11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp11.Visible = False
        '
        'lbcore11
        '
        Me.lbcore11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore11.Location = New System.Drawing.Point(3, 360)
        Me.lbcore11.Name = "lbcore11"
        Me.lbcore11.Size = New System.Drawing.Size(94, 36)
        Me.lbcore11.TabIndex = 40
        Me.lbcore11.Text = "Core #"
        Me.lbcore11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore11.Visible = False
        '
        'tempmax10
        '
        Me.tempmax10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax10.ForeColor = System.Drawing.Color.Red
        Me.tempmax10.Location = New System.Drawing.Point(223, 324)
        Me.tempmax10.Name = "tempmax10"
        Me.tempmax10.Size = New System.Drawing.Size(63, 36)
        Me.tempmax10.TabIndex = 39
        Me.tempmax10.Text = "00,0"
        Me.tempmax10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax10.Visible = False
        '
        'tempmin10
        '
        Me.tempmin10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin10.ForeColor = System.Drawing.Color.Blue
        Me.tempmin10.Location = New System.Drawing.Point(160, 324)
        Me.tempmin10.Name = "tempmin10"
        Me.tempmin10.Size = New System.Drawing.Size(63, 36)
        Me.tempmin10.TabIndex = 38
        Me.tempmin10.Text = "00,0"
        Me.tempmin10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin10.Visible = False
        '
        'temp10
        '
        Me.temp10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp10.Location = New System.Drawing.Point(97, 324)
        Me.temp10.Name = "temp10"
        Me.temp10.Size = New System.Drawing.Size(63, 36)
        Me.temp10.TabIndex = 37
        Me.temp10.Text = "00,0"
        Me.temp10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp10.Visible = False
        '
        'lbcore10
        '
        Me.lbcore10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore10.Location = New System.Drawing.Point(3, 324)
        Me.lbcore10.Name = "lbcore10"
        Me.lbcore10.Size = New System.Drawing.Size(94, 36)
        Me.lbcore10.TabIndex = 36
        Me.lbcore10.Text = "Core #"
        Me.lbcore10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore10.Visible = False
        '
        'tempmax9
        '
        Me.tempmax9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax9.ForeColor = System.Drawing.Color.Red
        Me.tempmax9.Location = New System.Drawing.Point(223, 288)
        Me.tempmax9.Name = "tempmax9"
        Me.tempmax9.Size = New System.Drawing.Size(63, 36)
        Me.tempmax9.TabIndex = 35
        Me.tempmax9.Text = "00,0"
        Me.tempmax9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax9.Visible = False
        '
        'tempmin9
        '
        Me.tempmin9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin9.ForeColor = System.Drawing.Color.Blue
        Me.tempmin9.Location = New System.Drawing.Point(160, 288)
        Me.tempmin9.Name = "tempmin9"
        Me.tempmin9.Size = New System.Drawing.Size(63, 36)
        Me.tempmin9.TabIndex = 34
        Me.tempmin9.Text = "00,0"
        Me.tempmin9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin9.Visible = False
        '
        'temp9
        '
        Me.temp9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp9.Location = New System.Drawing.Point(97, 288)
        Me.temp9.Name = "temp9"
        Me.temp9.Size = New System.Drawing.Size(63, 36)
        Me.temp9.TabIndex = 33
        Me.temp9.Text = "00,0"
        Me.temp9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp9.Visible = False
        '
        'lbcore9
        '
        Me.lbcore9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore9.Location = New System.Drawing.Point(3, 288)
        Me.lbcore9.Name = "lbcore9"
        Me.lbcore9.Size = New System.Drawing.Size(94, 36)
        Me.lbcore9.TabIndex = 32
        Me.lbcore9.Text = "Core #"
        Me.lbcore9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore9.Visible = False
        '
        'tempmax8
        '
        Me.tempmax8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax8.ForeColor = System.Drawing.Color.Red
        Me.tempmax8.Location = New System.Drawing.Point(223, 252)
        Me.tempmax8.Name = "tempmax8"
        Me.tempmax8.Size = New System.Drawing.Size(63, 36)
        Me.tempmax8.TabIndex = 31
        Me.tempmax8.Text = "00,0"
        Me.tempmax8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax8.Visible = False
        '
        'tempmin8
        '
        Me.tempmin8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin8.ForeColor = System.Drawing.Color.Blue
        Me.tempmin8.Location = New System.Drawing.Point(160, 252)
        Me.tempmin8.Name = "tempmin8"
        Me.tempmin8.Size = New System.Drawing.Size(63, 36)
        Me.tempmin8.TabIndex = 30
        Me.tempmin8.Text = "00,0"
        Me.tempmin8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin8.Visible = False
        '
        'temp8
        '
        Me.temp8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp8.Location = New System.Drawing.Point(97, 252)
        Me.temp8.Name = "temp8"
        Me.temp8.Size = New System.Drawing.Size(63, 36)
        Me.temp8.TabIndex = 29
        Me.temp8.Text = "00,0"
        Me.temp8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp8.Visible = False
        '
        'lbcore8
        '
        Me.lbcore8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore8.Location = New System.Drawing.Point(3, 252)
        Me.lbcore8.Name = "lbcore8"
        Me.lbcore8.Size = New System.Drawing.Size(94, 36)
        Me.lbcore8.TabIndex = 28
        Me.lbcore8.Text = "Core #"
        Me.lbcore8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore8.Visible = False
        '
        'tempmax7
        '
        Me.tempmax7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax7.ForeColor = System.Drawing.Color.Red
        Me.tempmax7.Location = New System.Drawing.Point(223, 216)
        Me.tempmax7.Name = "tempmax7"
        Me.tempmax7.Size = New System.Drawing.Size(63, 36)
        Me.tempmax7.TabIndex = 27
        Me.tempmax7.Text = "00,0"
        Me.tempmax7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax7.Visible = False
        '
        'tempmin7
        '
        Me.tempmin7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin7.ForeColor = System.Drawing.Color.Blue
        Me.tempmin7.Location = New System.Drawing.Point(160, 216)
        Me.tempmin7.Name = "tempmin7"
        Me.tempmin7.Size = New System.Drawing.Size(63, 36)
        Me.tempmin7.TabIndex = 26
        Me.tempmin7.Text = "00,0"
        Me.tempmin7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin7.Visible = False
        '
        'temp7
        '
        Me.temp7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp7.Location = New System.Drawing.Point(97, 216)
        Me.temp7.Name = "temp7"
        Me.temp7.Size = New System.Drawing.Size(63, 36)
        Me.temp7.TabIndex = 25
        Me.temp7.Text = "00,0"
        Me.temp7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp7.Visible = False
        '
        'lbcore7
        '
        Me.lbcore7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore7.Location = New System.Drawing.Point(3, 216)
        Me.lbcore7.Name = "lbcore7"
        Me.lbcore7.Size = New System.Drawing.Size(94, 36)
        Me.lbcore7.TabIndex = 24
        Me.lbcore7.Text = "Core #"
        Me.lbcore7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore7.Visible = False
        '
        'tempmax6
        '
        Me.tempmax6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax6.ForeColor = System.Drawing.Color.Red
        Me.tempmax6.Location = New System.Drawing.Point(223, 180)
        Me.tempmax6.Name = "tempmax6"
        Me.tempmax6.Size = New System.Drawing.Size(63, 36)
        Me.tempmax6.TabIndex = 23
        Me.tempmax6.Text = "00,0"
        Me.tempmax6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax6.Visible = False
        '
        'tempmin6
        '
        Me.tempmin6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin6.ForeColor = System.Drawing.Color.Blue
        Me.tempmin6.Location = New System.Drawing.Point(160, 180)
        Me.tempmin6.Name = "tempmin6"
        Me.tempmin6.Size = New System.Drawing.Size(63, 36)
        Me.tempmin6.TabIndex = 22
        Me.tempmin6.Text = "00,0"
        Me.tempmin6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin6.Visible = False
        '
        'temp6
        '
        Me.temp6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp6.Location = New System.Drawing.Point(97, 180)
        Me.temp6.Name = "temp6"
        Me.temp6.Size = New System.Drawing.Size(63, 36)
        Me.temp6.TabIndex = 21
        Me.temp6.Text = "00,0"
        Me.temp6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp6.Visible = False
        '
        'lbcore6
        '
        Me.lbcore6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore6.Location = New System.Drawing.Point(3, 180)
        Me.lbcore6.Name = "lbcore6"
        Me.lbcore6.Size = New System.Drawing.Size(94, 36)
        Me.lbcore6.TabIndex = 20
        Me.lbcore6.Text = "Core #"
        Me.lbcore6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore6.Visible = False
        '
        'tempmax5
        '
        Me.tempmax5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax5.ForeColor = System.Drawing.Color.Red
        Me.tempmax5.Location = New System.Drawing.Point(223, 144)
        Me.tempmax5.Name = "tempmax5"
        Me.tempmax5.Size = New System.Drawing.Size(63, 36)
        Me.tempmax5.TabIndex = 19
        Me.tempmax5.Text = "00,0"
        Me.tempmax5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax5.Visible = False
        '
        'tempmin5
        '
        Me.tempmin5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin5.ForeColor = System.Drawing.Color.Blue
        Me.tempmin5.Location = New System.Drawing.Point(160, 144)
        Me.tempmin5.Name = "tempmin5"
        Me.tempmin5.Size = New System.Drawing.Size(63, 36)
        Me.tempmin5.TabIndex = 18
        Me.tempmin5.Text = "00,0"
        Me.tempmin5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin5.Visible = False
        '
        'temp5
        '
        Me.temp5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp5.Location = New System.Drawing.Point(97, 144)
        Me.temp5.Name = "temp5"
        Me.temp5.Size = New System.Drawing.Size(63, 36)
        Me.temp5.TabIndex = 17
        Me.temp5.Text = "00,0"
        Me.temp5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp5.Visible = False
        '
        'lbcore5
        '
        Me.lbcore5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore5.Location = New System.Drawing.Point(3, 144)
        Me.lbcore5.Name = "lbcore5"
        Me.lbcore5.Size = New System.Drawing.Size(94, 36)
        Me.lbcore5.TabIndex = 16
        Me.lbcore5.Text = "Core #"
        Me.lbcore5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore5.Visible = False
        '
        'tempmax4
        '
        Me.tempmax4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax4.ForeColor = System.Drawing.Color.Red
        Me.tempmax4.Location = New System.Drawing.Point(223, 108)
        Me.tempmax4.Name = "tempmax4"
        Me.tempmax4.Size = New System.Drawing.Size(63, 36)
        Me.tempmax4.TabIndex = 15
        Me.tempmax4.Text = "00,0"
        Me.tempmax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax4.Visible = False
        '
        'tempmin4
        '
        Me.tempmin4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin4.ForeColor = System.Drawing.Color.Blue
        Me.tempmin4.Location = New System.Drawing.Point(160, 108)
        Me.tempmin4.Name = "tempmin4"
        Me.tempmin4.Size = New System.Drawing.Size(63, 36)
        Me.tempmin4.TabIndex = 14
        Me.tempmin4.Text = "00,0"
        Me.tempmin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin4.Visible = False
        '
        'temp4
        '
        Me.temp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp4.Location = New System.Drawing.Point(97, 108)
        Me.temp4.Name = "temp4"
        Me.temp4.Size = New System.Drawing.Size(63, 36)
        Me.temp4.TabIndex = 13
        Me.temp4.Text = "00,0"
        Me.temp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp4.Visible = False
        '
        'lbcore4
        '
        Me.lbcore4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore4.Location = New System.Drawing.Point(3, 108)
        Me.lbcore4.Name = "lbcore4"
        Me.lbcore4.Size = New System.Drawing.Size(94, 36)
        Me.lbcore4.TabIndex = 12
        Me.lbcore4.Text = "Core #"
        Me.lbcore4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore4.Visible = False
        '
        'tempmax3
        '
        Me.tempmax3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax3.ForeColor = System.Drawing.Color.Red
        Me.tempmax3.Location = New System.Drawing.Point(223, 72)
        Me.tempmax3.Name = "tempmax3"
        Me.tempmax3.Size = New System.Drawing.Size(63, 36)
        Me.tempmax3.TabIndex = 11
        Me.tempmax3.Text = "00,0"
        Me.tempmax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax3.Visible = False
        '
        'tempmin3
        '
        Me.tempmin3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin3.ForeColor = System.Drawing.Color.Blue
        Me.tempmin3.Location = New System.Drawing.Point(160, 72)
        Me.tempmin3.Name = "tempmin3"
        Me.tempmin3.Size = New System.Drawing.Size(63, 36)
        Me.tempmin3.TabIndex = 10
        Me.tempmin3.Text = "00,0"
        Me.tempmin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin3.Visible = False
        '
        'temp3
        '
        Me.temp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp3.Location = New System.Drawing.Point(97, 72)
        Me.temp3.Name = "temp3"
        Me.temp3.Size = New System.Drawing.Size(63, 36)
        Me.temp3.TabIndex = 9
        Me.temp3.Text = "00,0"
        Me.temp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp3.Visible = False
        '
        'lbcore3
        '
        Me.lbcore3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore3.Location = New System.Drawing.Point(3, 72)
        Me.lbcore3.Name = "lbcore3"
        Me.lbcore3.Size = New System.Drawing.Size(94, 36)
        Me.lbcore3.TabIndex = 8
        Me.lbcore3.Text = "Core #"
        Me.lbcore3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore3.Visible = False
        '
        'tempmax2
        '
        Me.tempmax2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax2.ForeColor = System.Drawing.Color.Red
        Me.tempmax2.Location = New System.Drawing.Point(223, 36)
        Me.tempmax2.Name = "tempmax2"
        Me.tempmax2.Size = New System.Drawing.Size(63, 36)
        Me.tempmax2.TabIndex = 7
        Me.tempmax2.Text = "00,0"
        Me.tempmax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax2.Visible = False
        '
        'tempmin2
        '
        Me.tempmin2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin2.ForeColor = System.Drawing.Color.Blue
        Me.tempmin2.Location = New System.Drawing.Point(160, 36)
        Me.tempmin2.Name = "tempmin2"
        Me.tempmin2.Size = New System.Drawing.Size(63, 36)
        Me.tempmin2.TabIndex = 6
        Me.tempmin2.Text = "00,0"
        Me.tempmin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin2.Visible = False
        '
        'temp2
        '
        Me.temp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp2.Location = New System.Drawing.Point(97, 36)
        Me.temp2.Name = "temp2"
        Me.temp2.Size = New System.Drawing.Size(63, 36)
        Me.temp2.TabIndex = 5
        Me.temp2.Text = "00,0"
        Me.temp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp2.Visible = False
        '
        'lbcore2
        '
        Me.lbcore2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore2.Location = New System.Drawing.Point(3, 36)
        Me.lbcore2.Name = "lbcore2"
        Me.lbcore2.Size = New System.Drawing.Size(94, 36)
        Me.lbcore2.TabIndex = 4
        Me.lbcore2.Text = "Core #"
        Me.lbcore2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore2.Visible = False
        '
        'tempmax1
        '
        Me.tempmax1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmax1.ForeColor = System.Drawing.Color.Red
        Me.tempmax1.Location = New System.Drawing.Point(223, 0)
        Me.tempmax1.Name = "tempmax1"
        Me.tempmax1.Size = New System.Drawing.Size(63, 36)
        Me.tempmax1.TabIndex = 3
        Me.tempmax1.Text = "00,0"
        Me.tempmax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmax1.Visible = False
        '
        'tempmin1
        '
        Me.tempmin1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tempmin1.ForeColor = System.Drawing.Color.Blue
        Me.tempmin1.Location = New System.Drawing.Point(160, 0)
        Me.tempmin1.Name = "tempmin1"
        Me.tempmin1.Size = New System.Drawing.Size(63, 36)
        Me.tempmin1.TabIndex = 2
        Me.tempmin1.Text = "00,0"
        Me.tempmin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tempmin1.Visible = False
        '
        'temp1
        '
        Me.temp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.temp1.Location = New System.Drawing.Point(97, 0)
        Me.temp1.Name = "temp1"
        Me.temp1.Size = New System.Drawing.Size(63, 36)
        Me.temp1.TabIndex = 1
        Me.temp1.Text = "00,0"
        Me.temp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.temp1.Visible = False
        '
        'lbcore1
        '
        Me.lbcore1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcore1.Location = New System.Drawing.Point(3, 0)
        Me.lbcore1.Name = "lbcore1"
        Me.lbcore1.Size = New System.Drawing.Size(94, 36)
        Me.lbcore1.TabIndex = 0
        Me.lbcore1.Text = "Core #"
        Me.lbcore1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbcore1.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(108, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Current"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(171, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Min"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(234, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Max"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(14, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "CPU Core#"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(297, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Indicator"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(347, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "System Info"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(4, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 33)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Vendor"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductVendor
        '
        Me.ProductVendor.BackColor = System.Drawing.SystemColors.Control
        Me.ProductVendor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductVendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProductVendor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductVendor.ForeColor = System.Drawing.Color.Blue
        Me.ProductVendor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProductVendor.Location = New System.Drawing.Point(64, 24)
        Me.ProductVendor.Name = "ProductVendor"
        Me.ProductVendor.Size = New System.Drawing.Size(113, 33)
        Me.ProductVendor.TabIndex = 10
        Me.ProductVendor.Text = "..."
        Me.ProductVendor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductString
        '
        Me.ProductString.BackColor = System.Drawing.SystemColors.Control
        Me.ProductString.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductString.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProductString.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductString.ForeColor = System.Drawing.Color.Blue
        Me.ProductString.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProductString.Location = New System.Drawing.Point(230, 24)
        Me.ProductString.Name = "ProductString"
        Me.ProductString.Size = New System.Drawing.Size(121, 33)
        Me.ProductString.TabIndex = 12
        Me.ProductString.Text = "..."
        Me.ProductString.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(177, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 33)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Product"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(177, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 33)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "UUID"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductUUID
        '
        Me.ProductUUID.BackColor = System.Drawing.SystemColors.Control
        Me.ProductUUID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductUUID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProductUUID.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductUUID.ForeColor = System.Drawing.Color.Blue
        Me.ProductUUID.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProductUUID.Location = New System.Drawing.Point(230, 57)
        Me.ProductUUID.Name = "ProductUUID"
        Me.ProductUUID.Size = New System.Drawing.Size(121, 33)
        Me.ProductUUID.TabIndex = 16
        Me.ProductUUID.Text = "..."
        Me.ProductUUID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductID
        '
        Me.ProductID.BackColor = System.Drawing.SystemColors.Control
        Me.ProductID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProductID.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductID.ForeColor = System.Drawing.Color.Blue
        Me.ProductID.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProductID.Location = New System.Drawing.Point(64, 57)
        Me.ProductID.Name = "ProductID"
        Me.ProductID.Size = New System.Drawing.Size(113, 33)
        Me.ProductID.TabIndex = 15
        Me.ProductID.Text = "..."
        Me.ProductID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(4, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 33)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "ID"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Bioscaption)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.BiosRelease)
        Me.Panel2.Controls.Add(Me.biosvendor)
        Me.Panel2.Controls.Add(Me.SMBIOS)
        Me.Panel2.Controls.Add(Me.biosversion)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.oslastboot)
        Me.Panel2.Controls.Add(Me.osinstalled)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.osarchitecture)
        Me.Panel2.Controls.Add(Me.osname)
        Me.Panel2.Controls.Add(Me.osbuild)
        Me.Panel2.Controls.Add(Me.osver)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.boardversion)
        Me.Panel2.Controls.Add(Me.boardvendor)
        Me.Panel2.Controls.Add(Me.boardserial)
        Me.Panel2.Controls.Add(Me.boardproduct)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ProductUUID)
        Me.Panel2.Controls.Add(Me.ProductVendor)
        Me.Panel2.Controls.Add(Me.ProductID)
        Me.Panel2.Controls.Add(Me.ProductString)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(11, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(372, 330)
        Me.Panel2.TabIndex = 18
        Me.Panel2.Visible = False
        '
        'Bioscaption
        '
        Me.Bioscaption.BackColor = System.Drawing.SystemColors.Control
        Me.Bioscaption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Bioscaption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bioscaption.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bioscaption.ForeColor = System.Drawing.Color.Blue
        Me.Bioscaption.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bioscaption.Location = New System.Drawing.Point(64, 270)
        Me.Bioscaption.Name = "Bioscaption"
        Me.Bioscaption.Size = New System.Drawing.Size(287, 32)
        Me.Bioscaption.TabIndex = 50
        Me.Bioscaption.Text = "..."
        Me.Bioscaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(4, 270)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 32)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "Caption"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightGray
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(4, 180)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(347, 24)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "BIOS Info"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(177, 237)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 33)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Date"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(4, 204)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 33)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "Vendor"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BiosRelease
        '
        Me.BiosRelease.BackColor = System.Drawing.SystemColors.Control
        Me.BiosRelease.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BiosRelease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BiosRelease.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosRelease.ForeColor = System.Drawing.Color.Blue
        Me.BiosRelease.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BiosRelease.Location = New System.Drawing.Point(230, 237)
        Me.BiosRelease.Name = "BiosRelease"
        Me.BiosRelease.Size = New System.Drawing.Size(121, 33)
        Me.BiosRelease.TabIndex = 47
        Me.BiosRelease.Text = "..."
        Me.BiosRelease.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'biosvendor
        '
        Me.biosvendor.BackColor = System.Drawing.SystemColors.Control
        Me.biosvendor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.biosvendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.biosvendor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.biosvendor.ForeColor = System.Drawing.Color.Blue
        Me.biosvendor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.biosvendor.Location = New System.Drawing.Point(64, 204)
        Me.biosvendor.Name = "biosvendor"
        Me.biosvendor.Size = New System.Drawing.Size(113, 33)
        Me.biosvendor.TabIndex = 42
        Me.biosvendor.Text = "..."
        Me.biosvendor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SMBIOS
        '
        Me.SMBIOS.BackColor = System.Drawing.SystemColors.Control
        Me.SMBIOS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SMBIOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SMBIOS.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMBIOS.ForeColor = System.Drawing.Color.Blue
        Me.SMBIOS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SMBIOS.Location = New System.Drawing.Point(64, 237)
        Me.SMBIOS.Name = "SMBIOS"
        Me.SMBIOS.Size = New System.Drawing.Size(113, 33)
        Me.SMBIOS.TabIndex = 46
        Me.SMBIOS.Text = "..."
        Me.SMBIOS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'biosversion
        '
        Me.biosversion.BackColor = System.Drawing.SystemColors.Control
        Me.biosversion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.biosversion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.biosversion.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.biosversion.ForeColor = System.Drawing.Color.Blue
        Me.biosversion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.biosversion.Location = New System.Drawing.Point(230, 204)
        Me.biosversion.Name = "biosversion"
        Me.biosversion.Size = New System.Drawing.Size(121, 33)
        Me.biosversion.TabIndex = 43
        Me.biosversion.Text = "..."
        Me.biosversion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(4, 237)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 33)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "SMBIOS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(177, 204)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 33)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "Version"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(177, 391)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 33)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Last Boot"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oslastboot
        '
        Me.oslastboot.BackColor = System.Drawing.SystemColors.Control
        Me.oslastboot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oslastboot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oslastboot.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oslastboot.ForeColor = System.Drawing.Color.Blue
        Me.oslastboot.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.oslastboot.Location = New System.Drawing.Point(230, 391)
        Me.oslastboot.Name = "oslastboot"
        Me.oslastboot.Size = New System.Drawing.Size(121, 33)
        Me.oslastboot.TabIndex = 38
        Me.oslastboot.Text = "..."
        Me.oslastboot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'osinstalled
        '
        Me.osinstalled.BackColor = System.Drawing.SystemColors.Control
        Me.osinstalled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.osinstalled.Cursor = System.Windows.Forms.Cursors.Hand
        Me.osinstalled.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.osinstalled.ForeColor = System.Drawing.Color.Blue
        Me.osinstalled.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.osinstalled.Location = New System.Drawing.Point(64, 391)
        Me.osinstalled.Name = "osinstalled"
        Me.osinstalled.Size = New System.Drawing.Size(113, 33)
        Me.osinstalled.TabIndex = 37
        Me.osinstalled.Text = "..."
        Me.osinstalled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(4, 391)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 33)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "Installed"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightGray
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(4, 302)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(347, 24)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Windows Info"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(177, 359)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 33)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Arch"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(4, 326)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 33)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Name"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'osarchitecture
        '
        Me.osarchitecture.BackColor = System.Drawing.SystemColors.Control
        Me.osarchitecture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.osarchitecture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.osarchitecture.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.osarchitecture.ForeColor = System.Drawing.Color.Blue
        Me.osarchitecture.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.osarchitecture.Location = New System.Drawing.Point(230, 359)
        Me.osarchitecture.Name = "osarchitecture"
        Me.osarchitecture.Size = New System.Drawing.Size(121, 33)
        Me.osarchitecture.TabIndex = 34
        Me.osarchitecture.Text = "..."
        Me.osarchitecture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'osname
        '
        Me.osname.BackColor = System.Drawing.SystemColors.Control
        Me.osname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.osname.Cursor = System.Windows.Forms.Cursors.Hand
        Me.osname.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.osname.ForeColor = System.Drawing.Color.Blue
        Me.osname.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.osname.Location = New System.Drawing.Point(64, 326)
        Me.osname.Name = "osname"
        Me.osname.Size = New System.Drawing.Size(113, 33)
        Me.osname.TabIndex = 29
        Me.osname.Text = "..."
        Me.osname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'osbuild
        '
        Me.osbuild.BackColor = System.Drawing.SystemColors.Control
        Me.osbuild.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.osbuild.Cursor = System.Windows.Forms.Cursors.Hand
        Me.osbuild.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.osbuild.ForeColor = System.Drawing.Color.Blue
        Me.osbuild.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.osbuild.Location = New System.Drawing.Point(64, 359)
        Me.osbuild.Name = "osbuild"
        Me.osbuild.Size = New System.Drawing.Size(113, 33)
        Me.osbuild.TabIndex = 33
        Me.osbuild.Text = "..."
        Me.osbuild.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'osver
        '
        Me.osver.BackColor = System.Drawing.SystemColors.Control
        Me.osver.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.osver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.osver.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.osver.ForeColor = System.Drawing.Color.Blue
        Me.osver.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.osver.Location = New System.Drawing.Point(230, 326)
        Me.osver.Name = "osver"
        Me.osver.Size = New System.Drawing.Size(121, 33)
        Me.osver.TabIndex = 30
        Me.osver.Text = "..."
        Me.osver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(4, 359)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 33)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Build"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(177, 326)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 33)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "Version"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightGray
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(4, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(347, 24)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "MainBoard Info"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(177, 147)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 33)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Version"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(4, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 33)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Vendor"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'boardversion
        '
        Me.boardversion.BackColor = System.Drawing.SystemColors.Control
        Me.boardversion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.boardversion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.boardversion.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boardversion.ForeColor = System.Drawing.Color.Blue
        Me.boardversion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.boardversion.Location = New System.Drawing.Point(230, 147)
        Me.boardversion.Name = "boardversion"
        Me.boardversion.Size = New System.Drawing.Size(121, 33)
        Me.boardversion.TabIndex = 25
        Me.boardversion.Text = "..."
        Me.boardversion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'boardvendor
        '
        Me.boardvendor.BackColor = System.Drawing.SystemColors.Control
        Me.boardvendor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.boardvendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.boardvendor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boardvendor.ForeColor = System.Drawing.Color.Blue
        Me.boardvendor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.boardvendor.Location = New System.Drawing.Point(64, 114)
        Me.boardvendor.Name = "boardvendor"
        Me.boardvendor.Size = New System.Drawing.Size(113, 33)
        Me.boardvendor.TabIndex = 20
        Me.boardvendor.Text = "..."
        Me.boardvendor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'boardserial
        '
        Me.boardserial.BackColor = System.Drawing.SystemColors.Control
        Me.boardserial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.boardserial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.boardserial.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boardserial.ForeColor = System.Drawing.Color.Blue
        Me.boardserial.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.boardserial.Location = New System.Drawing.Point(64, 147)
        Me.boardserial.Name = "boardserial"
        Me.boardserial.Size = New System.Drawing.Size(113, 33)
        Me.boardserial.TabIndex = 24
        Me.boardserial.Text = "..."
        Me.boardserial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'boardproduct
        '
        Me.boardproduct.BackColor = System.Drawing.SystemColors.Control
        Me.boardproduct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.boardproduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.boardproduct.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boardproduct.ForeColor = System.Drawing.Color.Blue
        Me.boardproduct.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.boardproduct.Location = New System.Drawing.Point(230, 114)
        Me.boardproduct.Name = "boardproduct"
        Me.boardproduct.Size = New System.Drawing.Size(121, 33)
        Me.boardproduct.TabIndex = 21
        Me.boardproduct.Text = "..."
        Me.boardproduct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(4, 147)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 33)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "SN"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(177, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 33)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Product"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Info
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 51)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(215, 30)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Display Temperature Graph >>"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(217, 390)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(145, 26)
        Me.LinkLabel2.TabIndex = 22
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Display System Info"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(52, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 26)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "HeatMon"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(56, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Version 1.4"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(141, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 14)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "100% Freeware"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(225, 31)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(137, 14)
        Me.LinkLabel5.TabIndex = 28
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "www.sensorapp.example"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(14, 81)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 30)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "CPU Name"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cpuname
        '
        Me.cpuname.BackColor = System.Drawing.SystemColors.Control
        Me.cpuname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cpuname.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpuname.ForeColor = System.Drawing.Color.Black
        Me.cpuname.Location = New System.Drawing.Point(81, 81)
        Me.cpuname.Name = "cpuname"
        Me.cpuname.Size = New System.Drawing.Size(280, 30)
        Me.cpuname.TabIndex = 31
        Me.cpuname.Text = "CPU Name"
        Me.cpuname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cpumaxclock
        '
        Me.cpumaxclock.BackColor = System.Drawing.SystemColors.Control
        Me.cpumaxclock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cpumaxclock.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpumaxclock.ForeColor = System.Drawing.Color.Blue
        Me.cpumaxclock.Location = New System.Drawing.Point(81, 111)
        Me.cpumaxclock.Name = "cpumaxclock"
        Me.cpumaxclock.Size = New System.Drawing.Size(97, 30)
        Me.cpumaxclock.TabIndex = 33
        Me.cpumaxclock.Text = "CPU Name"
        Me.cpumaxclock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(14, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 30)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "CPU Clock"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cpucore
        '
        Me.cpucore.BackColor = System.Drawing.SystemColors.Control
        Me.cpucore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cpucore.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpucore.ForeColor = System.Drawing.Color.Black
        Me.cpucore.Location = New System.Drawing.Point(245, 111)
        Me.cpucore.Name = "cpucore"
        Me.cpucore.Size = New System.Drawing.Size(116, 30)
        Me.cpucore.TabIndex = 35
        Me.cpucore.Text = "CPU Name"
        Me.cpucore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(178, 111)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 30)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "Core #"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cpuvendor
        '
        Me.cpuvendor.BackColor = System.Drawing.SystemColors.Control
        Me.cpuvendor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cpuvendor.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpuvendor.ForeColor = System.Drawing.Color.Black
        Me.cpuvendor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cpuvendor.Location = New System.Drawing.Point(81, 141)
        Me.cpuvendor.Name = "cpuvendor"
        Me.cpuvendor.Size = New System.Drawing.Size(97, 30)
        Me.cpuvendor.TabIndex = 37
        Me.cpuvendor.Text = "CPU Name"
        Me.cpuvendor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(14, 141)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(67, 30)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "Vendor"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cpusocket
        '
        Me.cpusocket.BackColor = System.Drawing.SystemColors.Control
        Me.cpusocket.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cpusocket.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpusocket.ForeColor = System.Drawing.Color.Black
        Me.cpusocket.Location = New System.Drawing.Point(245, 141)
        Me.cpusocket.Name = "cpusocket"
        Me.cpusocket.Size = New System.Drawing.Size(116, 30)
        Me.cpusocket.TabIndex = 39
        Me.cpusocket.Text = "CPU Name"
        Me.cpusocket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(178, 141)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 30)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "Socket"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.FAVICON
        Me.PictureBox1.Location = New System.Drawing.Point(11, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Image = My.Resources.Resources.icons8_help_16
        Me.LinkLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel3.Location = New System.Drawing.Point(11, 390)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(65, 26)
        Me.LinkLabel3.TabIndex = 23
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Help ?"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblfan
        '
        Me.lblfan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblfan.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfan.Location = New System.Drawing.Point(229, 51)
        Me.lblfan.Name = "lblfan"
        Me.lblfan.Size = New System.Drawing.Size(132, 30)
        Me.lblfan.TabIndex = 40
        Me.lblfan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar17
        '
        Me.ProgressBar17.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar17.Location = New System.Drawing.Point(231, 56)
        Me.ProgressBar17.Name = "ProgressBar17"
        Me.ProgressBar17.Size = New System.Drawing.Size(66, 10)
        Me.ProgressBar17.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar17.TabIndex = 41
        '
        'ProgressBar18
        '
        Me.ProgressBar18.Location = New System.Drawing.Point(231, 66)
        Me.ProgressBar18.Name = "ProgressBar18"
        Me.ProgressBar18.Size = New System.Drawing.Size(66, 10)
        Me.ProgressBar18.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar18.TabIndex = 42
        '
        'lblmaxrpm
        '
        Me.lblmaxrpm.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxrpm.ForeColor = System.Drawing.Color.Red
        Me.lblmaxrpm.Location = New System.Drawing.Point(303, 54)
        Me.lblmaxrpm.Name = "lblmaxrpm"
        Me.lblmaxrpm.Size = New System.Drawing.Size(46, 10)
        Me.lblmaxrpm.TabIndex = 43
        Me.lblmaxrpm.Text = "HEAT"
        '
        'lblcurrpm
        '
        Me.lblcurrpm.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcurrpm.ForeColor = System.Drawing.Color.Blue
        Me.lblcurrpm.Location = New System.Drawing.Point(303, 65)
        Me.lblcurrpm.Name = "lblcurrpm"
        Me.lblcurrpm.Size = New System.Drawing.Size(56, 10)
        Me.lblcurrpm.TabIndex = 44
        Me.lblcurrpm.Text = "COOLING"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 422)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cpusocket)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.cpuvendor)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.cpucore)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.cpumaxclock)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.cpuname)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lblcurrpm)
        Me.Controls.Add(Me.lblmaxrpm)
        Me.Controls.Add(Me.ProgressBar18)
        Me.Controls.Add(Me.ProgressBar17)
        Me.Controls.Add(Me.lblfan)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HeatMon"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
