Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.cboxLocation = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtShotAll = New System.Windows.Forms.TextBox
        Me.txtHitAll = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txt3PAll = New System.Windows.Forms.TextBox
        Me.txtHit3P = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtFTAll = New System.Windows.Forms.TextBox
        Me.txtFTHit = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtORB = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtRBAll = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtAss = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtTO = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtSteal = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.txtSB = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.txtFoul = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtScore = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnEstimate = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtJS = New System.Windows.Forms.TextBox
        Me.txtJR = New System.Windows.Forms.TextBox
        Me.txtPD = New System.Windows.Forms.TextBox
        Me.txtHD = New System.Windows.Forms.TextBox
        Me.txtDR = New System.Windows.Forms.TextBox
        Me.txtPS = New System.Windows.Forms.TextBox
        Me.txtIS = New System.Windows.Forms.TextBox
        Me.txtID = New System.Windows.Forms.TextBox
        Me.txtRB = New System.Windows.Forms.TextBox
        Me.txtShotBlock = New System.Windows.Forms.TextBox
        Me.txtSta = New System.Windows.Forms.TextBox
        Me.txtFT = New System.Windows.Forms.TextBox
        Me.txtExp = New System.Windows.Forms.TextBox
        Me.txtSalary = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtPO = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.cboxLocation)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(655, 56)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"A+", "A", "A-", "B+", "B", "B-", "C+", "C", "C-", "D"})
        Me.ComboBox4.Location = New System.Drawing.Point(565, 28)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox4.TabIndex = 27
        '
        'cboxLocation
        '
        Me.cboxLocation.FormattingEnabled = True
        Me.cboxLocation.Items.AddRange(New Object() {"PG", "SG", "SF", "PF", "C"})
        Me.cboxLocation.Location = New System.Drawing.Point(427, 28)
        Me.cboxLocation.Name = "cboxLocation"
        Me.cboxLocation.Size = New System.Drawing.Size(60, 20)
        Me.cboxLocation.TabIndex = 26
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox2.Location = New System.Drawing.Point(294, 28)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox2.TabIndex = 25
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox1.Location = New System.Drawing.Point(134, 28)
        Me.ComboBox1.MaxDropDownItems = 5
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(59, 20)
        Me.ComboBox1.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(503, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(366, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(222, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Label1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtTime)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(40, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(102, 84)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(8, 50)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(88, 21)
        Me.txtTime.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Label5"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtShotAll)
        Me.GroupBox3.Controls.Add(Me.txtHitAll)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(148, 67)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(104, 84)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'txtShotAll
        '
        Me.txtShotAll.Location = New System.Drawing.Point(51, 50)
        Me.txtShotAll.Name = "txtShotAll"
        Me.txtShotAll.Size = New System.Drawing.Size(47, 21)
        Me.txtShotAll.TabIndex = 27
        '
        'txtHitAll
        '
        Me.txtHitAll.Location = New System.Drawing.Point(6, 50)
        Me.txtHitAll.Name = "txtHitAll"
        Me.txtHitAll.Size = New System.Drawing.Size(43, 21)
        Me.txtHitAll.TabIndex = 26
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(57, 35)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 12)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Label18"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 12)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Label17"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(39, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Label6"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txt3PAll)
        Me.GroupBox4.Controls.Add(Me.txtHit3P)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(258, 67)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(104, 84)
        Me.GroupBox4.TabIndex = 30
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'txt3PAll
        '
        Me.txt3PAll.Location = New System.Drawing.Point(53, 50)
        Me.txt3PAll.Name = "txt3PAll"
        Me.txt3PAll.Size = New System.Drawing.Size(45, 21)
        Me.txt3PAll.TabIndex = 29
        '
        'txtHit3P
        '
        Me.txtHit3P.Location = New System.Drawing.Point(6, 50)
        Me.txtHit3P.Name = "txtHit3P"
        Me.txtHit3P.Size = New System.Drawing.Size(48, 21)
        Me.txtHit3P.TabIndex = 28
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(51, 35)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 12)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Label20"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(27, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 12)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Label19"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Label7"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtFTAll)
        Me.GroupBox5.Controls.Add(Me.txtFTHit)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(368, 67)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(104, 84)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'txtFTAll
        '
        Me.txtFTAll.Location = New System.Drawing.Point(55, 50)
        Me.txtFTAll.Name = "txtFTAll"
        Me.txtFTAll.Size = New System.Drawing.Size(43, 21)
        Me.txtFTAll.TabIndex = 31
        '
        'txtFTHit
        '
        Me.txtFTHit.Location = New System.Drawing.Point(7, 50)
        Me.txtFTHit.Name = "txtFTHit"
        Me.txtFTHit.Size = New System.Drawing.Size(51, 21)
        Me.txtFTHit.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(57, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 12)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Label22"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(26, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 12)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Label21"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(32, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Label8"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtORB)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Location = New System.Drawing.Point(478, 67)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(106, 84)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        '
        'txtORB
        '
        Me.txtORB.Location = New System.Drawing.Point(6, 49)
        Me.txtORB.Name = "txtORB"
        Me.txtORB.Size = New System.Drawing.Size(94, 21)
        Me.txtORB.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(29, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Label9"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtRBAll)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Location = New System.Drawing.Point(590, 67)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(105, 84)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GroupBox7"
        '
        'txtRBAll
        '
        Me.txtRBAll.Location = New System.Drawing.Point(6, 50)
        Me.txtRBAll.Name = "txtRBAll"
        Me.txtRBAll.Size = New System.Drawing.Size(93, 21)
        Me.txtRBAll.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 12)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Label10"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtAss)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Location = New System.Drawing.Point(40, 157)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(102, 81)
        Me.GroupBox8.TabIndex = 34
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        '
        'txtAss
        '
        Me.txtAss.Location = New System.Drawing.Point(8, 40)
        Me.txtAss.Name = "txtAss"
        Me.txtAss.Size = New System.Drawing.Size(88, 21)
        Me.txtAss.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(29, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 12)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Label11"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtTO)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Location = New System.Drawing.Point(148, 157)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(104, 81)
        Me.GroupBox9.TabIndex = 35
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'txtTO
        '
        Me.txtTO.Location = New System.Drawing.Point(6, 40)
        Me.txtTO.Name = "txtTO"
        Me.txtTO.Size = New System.Drawing.Size(92, 21)
        Me.txtTO.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(33, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 12)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Label12"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtSteal)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Location = New System.Drawing.Point(258, 157)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(104, 81)
        Me.GroupBox10.TabIndex = 36
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "GroupBox10"
        '
        'txtSteal
        '
        Me.txtSteal.Location = New System.Drawing.Point(6, 40)
        Me.txtSteal.Name = "txtSteal"
        Me.txtSteal.Size = New System.Drawing.Size(92, 21)
        Me.txtSteal.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 12)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Label13"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtSB)
        Me.GroupBox11.Controls.Add(Me.Label14)
        Me.GroupBox11.Location = New System.Drawing.Point(368, 157)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(104, 81)
        Me.GroupBox11.TabIndex = 37
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GroupBox11"
        '
        'txtSB
        '
        Me.txtSB.Location = New System.Drawing.Point(7, 40)
        Me.txtSB.Name = "txtSB"
        Me.txtSB.Size = New System.Drawing.Size(91, 21)
        Me.txtSB.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(32, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 12)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Label14"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtFoul)
        Me.GroupBox12.Controls.Add(Me.Label15)
        Me.GroupBox12.Location = New System.Drawing.Point(478, 157)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(106, 81)
        Me.GroupBox12.TabIndex = 38
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "GroupBox12"
        '
        'txtFoul
        '
        Me.txtFoul.Location = New System.Drawing.Point(6, 40)
        Me.txtFoul.Name = "txtFoul"
        Me.txtFoul.Size = New System.Drawing.Size(94, 21)
        Me.txtFoul.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(29, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 12)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Label15"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtScore)
        Me.GroupBox13.Controls.Add(Me.Label16)
        Me.GroupBox13.Location = New System.Drawing.Point(590, 157)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(105, 81)
        Me.GroupBox13.TabIndex = 39
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "GroupBox13"
        '
        'txtScore
        '
        Me.txtScore.Location = New System.Drawing.Point(6, 40)
        Me.txtScore.Name = "txtScore"
        Me.txtScore.Size = New System.Drawing.Size(93, 21)
        Me.txtScore.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(24, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 12)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Label16"
        '
        'btnEstimate
        '
        Me.btnEstimate.Location = New System.Drawing.Point(619, 458)
        Me.btnEstimate.Name = "btnEstimate"
        Me.btnEstimate.Size = New System.Drawing.Size(76, 28)
        Me.btnEstimate.TabIndex = 40
        Me.btnEstimate.Text = "Button1"
        Me.btnEstimate.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(46, 259)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 12)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(161, 259)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 12)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(46, 282)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 12)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(161, 282)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 12)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(46, 304)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 12)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "Label27"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(161, 304)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 12)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "Label28"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(46, 327)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 12)
        Me.Label29.TabIndex = 47
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(161, 327)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 12)
        Me.Label30.TabIndex = 48
        Me.Label30.Text = "Label30"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(46, 351)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 12)
        Me.Label31.TabIndex = 49
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(161, 351)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 12)
        Me.Label32.TabIndex = 50
        Me.Label32.Text = "Label32"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(46, 377)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 12)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "Label33"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(161, 377)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 12)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "Label34"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(46, 403)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 12)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "Label35"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(161, 403)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 12)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "Label36"
        '
        'txtJS
        '
        Me.txtJS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJS.Location = New System.Drawing.Point(79, 259)
        Me.txtJS.Name = "txtJS"
        Me.txtJS.ReadOnly = True
        Me.txtJS.Size = New System.Drawing.Size(63, 14)
        Me.txtJS.TabIndex = 55
        Me.txtJS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJR
        '
        Me.txtJR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJR.Location = New System.Drawing.Point(189, 259)
        Me.txtJR.Name = "txtJR"
        Me.txtJR.ReadOnly = True
        Me.txtJR.Size = New System.Drawing.Size(63, 14)
        Me.txtJR.TabIndex = 56
        Me.txtJR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPD
        '
        Me.txtPD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPD.Location = New System.Drawing.Point(79, 282)
        Me.txtPD.Name = "txtPD"
        Me.txtPD.ReadOnly = True
        Me.txtPD.Size = New System.Drawing.Size(63, 14)
        Me.txtPD.TabIndex = 57
        Me.txtPD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHD
        '
        Me.txtHD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHD.Location = New System.Drawing.Point(189, 282)
        Me.txtHD.Name = "txtHD"
        Me.txtHD.ReadOnly = True
        Me.txtHD.Size = New System.Drawing.Size(63, 14)
        Me.txtHD.TabIndex = 58
        Me.txtHD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDR
        '
        Me.txtDR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDR.Location = New System.Drawing.Point(79, 302)
        Me.txtDR.Name = "txtDR"
        Me.txtDR.ReadOnly = True
        Me.txtDR.Size = New System.Drawing.Size(63, 14)
        Me.txtDR.TabIndex = 59
        Me.txtDR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPS
        '
        Me.txtPS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPS.Location = New System.Drawing.Point(189, 304)
        Me.txtPS.Name = "txtPS"
        Me.txtPS.ReadOnly = True
        Me.txtPS.Size = New System.Drawing.Size(63, 14)
        Me.txtPS.TabIndex = 60
        Me.txtPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIS
        '
        Me.txtIS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIS.Location = New System.Drawing.Point(79, 327)
        Me.txtIS.Name = "txtIS"
        Me.txtIS.ReadOnly = True
        Me.txtIS.Size = New System.Drawing.Size(63, 14)
        Me.txtIS.TabIndex = 61
        Me.txtIS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID
        '
        Me.txtID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtID.Location = New System.Drawing.Point(189, 327)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        Me.txtID.Size = New System.Drawing.Size(63, 14)
        Me.txtID.TabIndex = 62
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRB
        '
        Me.txtRB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRB.Location = New System.Drawing.Point(79, 351)
        Me.txtRB.Name = "txtRB"
        Me.txtRB.ReadOnly = True
        Me.txtRB.Size = New System.Drawing.Size(63, 14)
        Me.txtRB.TabIndex = 63
        Me.txtRB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShotBlock
        '
        Me.txtShotBlock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShotBlock.Location = New System.Drawing.Point(189, 351)
        Me.txtShotBlock.Name = "txtShotBlock"
        Me.txtShotBlock.ReadOnly = True
        Me.txtShotBlock.Size = New System.Drawing.Size(63, 14)
        Me.txtShotBlock.TabIndex = 64
        Me.txtShotBlock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSta
        '
        Me.txtSta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSta.Location = New System.Drawing.Point(79, 377)
        Me.txtSta.Name = "txtSta"
        Me.txtSta.ReadOnly = True
        Me.txtSta.Size = New System.Drawing.Size(63, 14)
        Me.txtSta.TabIndex = 65
        Me.txtSta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFT
        '
        Me.txtFT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFT.Location = New System.Drawing.Point(189, 377)
        Me.txtFT.Name = "txtFT"
        Me.txtFT.ReadOnly = True
        Me.txtFT.Size = New System.Drawing.Size(63, 14)
        Me.txtFT.TabIndex = 66
        Me.txtFT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExp
        '
        Me.txtExp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExp.Location = New System.Drawing.Point(79, 403)
        Me.txtExp.Name = "txtExp"
        Me.txtExp.ReadOnly = True
        Me.txtExp.Size = New System.Drawing.Size(63, 14)
        Me.txtExp.TabIndex = 67
        Me.txtExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSalary
        '
        Me.txtSalary.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSalary.Location = New System.Drawing.Point(189, 403)
        Me.txtSalary.Name = "txtSalary"
        Me.txtSalary.ReadOnly = True
        Me.txtSalary.Size = New System.Drawing.Size(63, 14)
        Me.txtSalary.TabIndex = 68
        Me.txtSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(285, 256)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(410, 193)
        Me.TextBox1.TabIndex = 69
        Me.TextBox1.Text = "1、先输入所有数据。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、点击右下角按钮模拟。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、可以多次点击按钮模拟计算技能。"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(285, 463)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(121, 21)
        Me.TextBox2.TabIndex = 70
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(46, 437)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 12)
        Me.Label37.TabIndex = 71
        Me.Label37.Text = "Label37"
        '
        'txtPO
        '
        Me.txtPO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPO.Location = New System.Drawing.Point(79, 437)
        Me.txtPO.Name = "txtPO"
        Me.txtPO.ReadOnly = True
        Me.txtPO.Size = New System.Drawing.Size(63, 14)
        Me.txtPO.TabIndex = 72
        Me.txtPO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 498)
        Me.Controls.Add(Me.txtPO)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtSalary)
        Me.Controls.Add(Me.txtExp)
        Me.Controls.Add(Me.txtFT)
        Me.Controls.Add(Me.txtSta)
        Me.Controls.Add(Me.txtShotBlock)
        Me.Controls.Add(Me.txtRB)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.txtIS)
        Me.Controls.Add(Me.txtPS)
        Me.Controls.Add(Me.txtDR)
        Me.Controls.Add(Me.txtHD)
        Me.Controls.Add(Me.txtPD)
        Me.Controls.Add(Me.txtJR)
        Me.Controls.Add(Me.txtJS)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.btnEstimate)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
