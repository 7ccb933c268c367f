<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Timer
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Timer))
        Me.btOuvrirConnexionTcp = New System.Windows.Forms.Button()
        Me.txtAdresseCp540 = New System.Windows.Forms.TextBox()
        Me.txtportCP540 = New System.Windows.Forms.TextBox()
        Me.btDeconnecterTcp = New System.Windows.Forms.Button()
        Me.txt2AdresseCp540 = New System.Windows.Forms.TextBox()
        Me.txt2portCP540 = New System.Windows.Forms.TextBox()
        Me.btOuvrirConnexionTcp2 = New System.Windows.Forms.Button()
        Me.btDeconnecterTcp2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6SL1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.UpDownSTART = New System.Windows.Forms.NumericUpDown()
        Me.UpDownLANE1 = New System.Windows.Forms.NumericUpDown()
        Me.UpDownLANE2 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonMetersL1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFeetsL1 = New System.Windows.Forms.RadioButton()
        Me.distanceL1 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.UpDownLANE1Speed = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTimerLane1Speed = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UpDownLANE1Finish = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTimerLane1Finish = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTimerLane1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonMetersL2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFeetsL2 = New System.Windows.Forms.RadioButton()
        Me.distanceL2 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UpDownLANE2Speed = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTimerLane2Speed = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UpDownLANE2Finish = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTimerLane2Finish = New System.Windows.Forms.NumericUpDown()
        Me.UpDownTimerLane2 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.UpDownStartTimer = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        CType(Me.UpDownSTART, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLANE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLANE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.distanceL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLANE1Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTimerLane1Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLANE1Finish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTimerLane1Finish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTimerLane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.distanceL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLANE2Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTimerLane2Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownLANE2Finish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTimerLane2Finish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownTimerLane2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownStartTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btOuvrirConnexionTcp
        '
        Me.btOuvrirConnexionTcp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btOuvrirConnexionTcp.Location = New System.Drawing.Point(62, 76)
        Me.btOuvrirConnexionTcp.Name = "btOuvrirConnexionTcp"
        Me.btOuvrirConnexionTcp.Size = New System.Drawing.Size(75, 23)
        Me.btOuvrirConnexionTcp.TabIndex = 0
        Me.btOuvrirConnexionTcp.Text = "Connect"
        Me.btOuvrirConnexionTcp.UseVisualStyleBackColor = True
        '
        'txtAdresseCp540
        '
        Me.txtAdresseCp540.Location = New System.Drawing.Point(10, 46)
        Me.txtAdresseCp540.Name = "txtAdresseCp540"
        Me.txtAdresseCp540.Size = New System.Drawing.Size(100, 20)
        Me.txtAdresseCp540.TabIndex = 11
        Me.txtAdresseCp540.Text = "192.168.1.50"
        Me.txtAdresseCp540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtportCP540
        '
        Me.txtportCP540.Location = New System.Drawing.Point(134, 46)
        Me.txtportCP540.Name = "txtportCP540"
        Me.txtportCP540.Size = New System.Drawing.Size(39, 20)
        Me.txtportCP540.TabIndex = 12
        Me.txtportCP540.Text = "7000"
        Me.txtportCP540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btDeconnecterTcp
        '
        Me.btDeconnecterTcp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btDeconnecterTcp.Location = New System.Drawing.Point(143, 76)
        Me.btDeconnecterTcp.Name = "btDeconnecterTcp"
        Me.btDeconnecterTcp.Size = New System.Drawing.Size(75, 23)
        Me.btDeconnecterTcp.TabIndex = 13
        Me.btDeconnecterTcp.Text = "Disconnect"
        Me.btDeconnecterTcp.UseVisualStyleBackColor = True
        '
        'txt2AdresseCp540
        '
        Me.txt2AdresseCp540.Location = New System.Drawing.Point(12, 46)
        Me.txt2AdresseCp540.Name = "txt2AdresseCp540"
        Me.txt2AdresseCp540.Size = New System.Drawing.Size(100, 20)
        Me.txt2AdresseCp540.TabIndex = 16
        Me.txt2AdresseCp540.Text = "192.168.1.51"
        Me.txt2AdresseCp540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2portCP540
        '
        Me.txt2portCP540.Location = New System.Drawing.Point(137, 46)
        Me.txt2portCP540.Name = "txt2portCP540"
        Me.txt2portCP540.Size = New System.Drawing.Size(39, 20)
        Me.txt2portCP540.TabIndex = 17
        Me.txt2portCP540.Text = "7000"
        Me.txt2portCP540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btOuvrirConnexionTcp2
        '
        Me.btOuvrirConnexionTcp2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btOuvrirConnexionTcp2.Location = New System.Drawing.Point(56, 76)
        Me.btOuvrirConnexionTcp2.Name = "btOuvrirConnexionTcp2"
        Me.btOuvrirConnexionTcp2.Size = New System.Drawing.Size(75, 23)
        Me.btOuvrirConnexionTcp2.TabIndex = 18
        Me.btOuvrirConnexionTcp2.Text = "Connect"
        Me.btOuvrirConnexionTcp2.UseVisualStyleBackColor = True
        '
        'btDeconnecterTcp2
        '
        Me.btDeconnecterTcp2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btDeconnecterTcp2.Location = New System.Drawing.Point(137, 76)
        Me.btDeconnecterTcp2.Name = "btDeconnecterTcp2"
        Me.btDeconnecterTcp2.Size = New System.Drawing.Size(75, 23)
        Me.btDeconnecterTcp2.TabIndex = 19
        Me.btDeconnecterTcp2.Text = "Disconnect"
        Me.btDeconnecterTcp2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(10, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "START SIGNAL ON TIMER "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(202, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "CHANNEL"
        '
        'Label6SL1
        '
        Me.Label6SL1.AutoSize = True
        Me.Label6SL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6SL1.Location = New System.Drawing.Point(98, 25)
        Me.Label6SL1.Name = "Label6SL1"
        Me.Label6SL1.Size = New System.Drawing.Size(41, 13)
        Me.Label6SL1.TabIndex = 30
        Me.Label6SL1.Text = "TIMER"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(175, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "CHANNEL"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "START"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "FINISH"
        '
        'UpDownSTART
        '
        Me.UpDownSTART.Location = New System.Drawing.Point(266, 25)
        Me.UpDownSTART.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownSTART.Name = "UpDownSTART"
        Me.UpDownSTART.Size = New System.Drawing.Size(34, 20)
        Me.UpDownSTART.TabIndex = 63
        Me.UpDownSTART.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'UpDownLANE1
        '
        Me.UpDownLANE1.Location = New System.Drawing.Point(184, 47)
        Me.UpDownLANE1.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownLANE1.Name = "UpDownLANE1"
        Me.UpDownLANE1.Size = New System.Drawing.Size(34, 20)
        Me.UpDownLANE1.TabIndex = 64
        Me.UpDownLANE1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'UpDownLANE2
        '
        Me.UpDownLANE2.Location = New System.Drawing.Point(184, 47)
        Me.UpDownLANE2.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownLANE2.Name = "UpDownLANE2"
        Me.UpDownLANE2.Size = New System.Drawing.Size(34, 20)
        Me.UpDownLANE2.TabIndex = 65
        Me.UpDownLANE2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(20, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(222, 39)
        Me.PictureBox1.TabIndex = 66
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButtonMetersL1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonFeetsL1)
        Me.GroupBox1.Controls.Add(Me.distanceL1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.UpDownLANE1Speed)
        Me.GroupBox1.Controls.Add(Me.UpDownTimerLane1Speed)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.UpDownLANE1Finish)
        Me.GroupBox1.Controls.Add(Me.UpDownTimerLane1Finish)
        Me.GroupBox1.Controls.Add(Me.UpDownTimerLane1)
        Me.GroupBox1.Controls.Add(Me.Label6SL1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.UpDownLANE1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(23, 285)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(482, 152)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "LANE 1"
        '
        'RadioButtonMetersL1
        '
        Me.RadioButtonMetersL1.AutoSize = True
        Me.RadioButtonMetersL1.Location = New System.Drawing.Point(299, 114)
        Me.RadioButtonMetersL1.Name = "RadioButtonMetersL1"
        Me.RadioButtonMetersL1.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonMetersL1.TabIndex = 76
        Me.RadioButtonMetersL1.Text = "meters"
        Me.RadioButtonMetersL1.UseVisualStyleBackColor = True
        '
        'RadioButtonFeetsL1
        '
        Me.RadioButtonFeetsL1.AutoSize = True
        Me.RadioButtonFeetsL1.Checked = True
        Me.RadioButtonFeetsL1.Location = New System.Drawing.Point(245, 114)
        Me.RadioButtonFeetsL1.Name = "RadioButtonFeetsL1"
        Me.RadioButtonFeetsL1.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonFeetsL1.TabIndex = 75
        Me.RadioButtonFeetsL1.TabStop = True
        Me.RadioButtonFeetsL1.Text = "feets"
        Me.RadioButtonFeetsL1.UseVisualStyleBackColor = True
        '
        'distanceL1
        '
        Me.distanceL1.Location = New System.Drawing.Point(244, 85)
        Me.distanceL1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.distanceL1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.distanceL1.Name = "distanceL1"
        Me.distanceL1.Size = New System.Drawing.Size(56, 20)
        Me.distanceL1.TabIndex = 73
        Me.distanceL1.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(241, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "distance"
        '
        'UpDownLANE1Speed
        '
        Me.UpDownLANE1Speed.Location = New System.Drawing.Point(184, 84)
        Me.UpDownLANE1Speed.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownLANE1Speed.Name = "UpDownLANE1Speed"
        Me.UpDownLANE1Speed.Size = New System.Drawing.Size(34, 20)
        Me.UpDownLANE1Speed.TabIndex = 70
        Me.UpDownLANE1Speed.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'UpDownTimerLane1Speed
        '
        Me.UpDownTimerLane1Speed.Location = New System.Drawing.Point(97, 84)
        Me.UpDownTimerLane1Speed.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownTimerLane1Speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTimerLane1Speed.Name = "UpDownTimerLane1Speed"
        Me.UpDownTimerLane1Speed.Size = New System.Drawing.Size(34, 20)
        Me.UpDownTimerLane1Speed.TabIndex = 69
        Me.UpDownTimerLane1Speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "TRAP SPEED"
        '
        'UpDownLANE1Finish
        '
        Me.UpDownLANE1Finish.Location = New System.Drawing.Point(184, 111)
        Me.UpDownLANE1Finish.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownLANE1Finish.Name = "UpDownLANE1Finish"
        Me.UpDownLANE1Finish.Size = New System.Drawing.Size(34, 20)
        Me.UpDownLANE1Finish.TabIndex = 67
        Me.UpDownLANE1Finish.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'UpDownTimerLane1Finish
        '
        Me.UpDownTimerLane1Finish.Location = New System.Drawing.Point(97, 112)
        Me.UpDownTimerLane1Finish.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownTimerLane1Finish.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTimerLane1Finish.Name = "UpDownTimerLane1Finish"
        Me.UpDownTimerLane1Finish.Size = New System.Drawing.Size(34, 20)
        Me.UpDownTimerLane1Finish.TabIndex = 66
        Me.UpDownTimerLane1Finish.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'UpDownTimerLane1
        '
        Me.UpDownTimerLane1.Location = New System.Drawing.Point(98, 47)
        Me.UpDownTimerLane1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownTimerLane1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTimerLane1.Name = "UpDownTimerLane1"
        Me.UpDownTimerLane1.Size = New System.Drawing.Size(34, 20)
        Me.UpDownTimerLane1.TabIndex = 65
        Me.UpDownTimerLane1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButtonMetersL2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonFeetsL2)
        Me.GroupBox2.Controls.Add(Me.distanceL2)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.UpDownLANE2Speed)
        Me.GroupBox2.Controls.Add(Me.UpDownTimerLane2Speed)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.UpDownLANE2Finish)
        Me.GroupBox2.Controls.Add(Me.UpDownTimerLane2Finish)
        Me.GroupBox2.Controls.Add(Me.UpDownTimerLane2)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.UpDownLANE2)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox2.Location = New System.Drawing.Point(23, 456)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(482, 152)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LANE 2"
        '
        'RadioButtonMetersL2
        '
        Me.RadioButtonMetersL2.AutoSize = True
        Me.RadioButtonMetersL2.Location = New System.Drawing.Point(299, 115)
        Me.RadioButtonMetersL2.Name = "RadioButtonMetersL2"
        Me.RadioButtonMetersL2.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonMetersL2.TabIndex = 78
        Me.RadioButtonMetersL2.Text = "meters"
        Me.RadioButtonMetersL2.UseVisualStyleBackColor = True
        '
        'RadioButtonFeetsL2
        '
        Me.RadioButtonFeetsL2.AutoSize = True
        Me.RadioButtonFeetsL2.Checked = True
        Me.RadioButtonFeetsL2.Location = New System.Drawing.Point(246, 115)
        Me.RadioButtonFeetsL2.Name = "RadioButtonFeetsL2"
        Me.RadioButtonFeetsL2.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonFeetsL2.TabIndex = 77
        Me.RadioButtonFeetsL2.TabStop = True
        Me.RadioButtonFeetsL2.Text = "feets"
        Me.RadioButtonFeetsL2.UseVisualStyleBackColor = True
        '
        'distanceL2
        '
        Me.distanceL2.Location = New System.Drawing.Point(245, 84)
        Me.distanceL2.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.distanceL2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.distanceL2.Name = "distanceL2"
        Me.distanceL2.Size = New System.Drawing.Size(55, 20)
        Me.distanceL2.TabIndex = 71
        Me.distanceL2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(242, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "distance"
        '
        'UpDownLANE2Speed
        '
        Me.UpDownLANE2Speed.Location = New System.Drawing.Point(184, 84)
        Me.UpDownLANE2Speed.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownLANE2Speed.Name = "UpDownLANE2Speed"
        Me.UpDownLANE2Speed.Size = New System.Drawing.Size(34, 20)
        Me.UpDownLANE2Speed.TabIndex = 71
        Me.UpDownLANE2Speed.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'UpDownTimerLane2Speed
        '
        Me.UpDownTimerLane2Speed.Location = New System.Drawing.Point(101, 84)
        Me.UpDownTimerLane2Speed.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownTimerLane2Speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTimerLane2Speed.Name = "UpDownTimerLane2Speed"
        Me.UpDownTimerLane2Speed.Size = New System.Drawing.Size(34, 20)
        Me.UpDownTimerLane2Speed.TabIndex = 70
        Me.UpDownTimerLane2Speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "TRAP SPEED"
        '
        'UpDownLANE2Finish
        '
        Me.UpDownLANE2Finish.Location = New System.Drawing.Point(184, 111)
        Me.UpDownLANE2Finish.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.UpDownLANE2Finish.Name = "UpDownLANE2Finish"
        Me.UpDownLANE2Finish.Size = New System.Drawing.Size(34, 20)
        Me.UpDownLANE2Finish.TabIndex = 68
        Me.UpDownLANE2Finish.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'UpDownTimerLane2Finish
        '
        Me.UpDownTimerLane2Finish.Location = New System.Drawing.Point(101, 111)
        Me.UpDownTimerLane2Finish.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownTimerLane2Finish.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTimerLane2Finish.Name = "UpDownTimerLane2Finish"
        Me.UpDownTimerLane2Finish.Size = New System.Drawing.Size(34, 20)
        Me.UpDownTimerLane2Finish.TabIndex = 67
        Me.UpDownTimerLane2Finish.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'UpDownTimerLane2
        '
        Me.UpDownTimerLane2.Location = New System.Drawing.Point(101, 47)
        Me.UpDownTimerLane2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownTimerLane2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownTimerLane2.Name = "UpDownTimerLane2"
        Me.UpDownTimerLane2.Size = New System.Drawing.Size(34, 20)
        Me.UpDownTimerLane2.TabIndex = 66
        Me.UpDownTimerLane2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(97, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "TIMER"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(174, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "CHANNEL"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "START"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 13)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "FINISH"
        '
        'UpDownStartTimer
        '
        Me.UpDownStartTimer.Location = New System.Drawing.Point(160, 26)
        Me.UpDownStartTimer.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.UpDownStartTimer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownStartTimer.Name = "UpDownStartTimer"
        Me.UpDownStartTimer.Size = New System.Drawing.Size(34, 20)
        Me.UpDownStartTimer.TabIndex = 66
        Me.UpDownStartTimer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.btDeconnecterTcp)
        Me.GroupBox3.Controls.Add(Me.btOuvrirConnexionTcp)
        Me.GroupBox3.Controls.Add(Me.txtAdresseCp540)
        Me.GroupBox3.Controls.Add(Me.txtportCP540)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox3.Location = New System.Drawing.Point(23, 82)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(228, 111)
        Me.GroupBox3.TabIndex = 69
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Timer 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(132, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Port"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "IP Address"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.txt2AdresseCp540)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txt2portCP540)
        Me.GroupBox4.Controls.Add(Me.btOuvrirConnexionTcp2)
        Me.GroupBox4.Controls.Add(Me.btDeconnecterTcp2)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox4.Location = New System.Drawing.Point(277, 82)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(228, 111)
        Me.GroupBox4.TabIndex = 70
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Timer 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(134, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Port"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(10, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "IP Address"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.UpDownSTART)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.UpDownStartTimer)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox5.Location = New System.Drawing.Point(23, 208)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(482, 61)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Christmas Tree output"
        '
        'Timer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BACKGROUND
        Me.ClientSize = New System.Drawing.Size(531, 635)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Timer"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Timer Settings"
        CType(Me.UpDownSTART, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLANE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLANE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.distanceL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLANE1Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTimerLane1Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLANE1Finish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTimerLane1Finish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTimerLane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.distanceL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLANE2Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTimerLane2Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownLANE2Finish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTimerLane2Finish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownTimerLane2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownStartTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btOuvrirConnexionTcp As System.Windows.Forms.Button
    Friend WithEvents txtAdresseCp540 As System.Windows.Forms.TextBox
    Friend WithEvents txtportCP540 As System.Windows.Forms.TextBox
    Friend WithEvents btDeconnecterTcp As System.Windows.Forms.Button
    Friend WithEvents txt2AdresseCp540 As System.Windows.Forms.TextBox
    Friend WithEvents txt2portCP540 As System.Windows.Forms.TextBox
    Friend WithEvents btOuvrirConnexionTcp2 As System.Windows.Forms.Button
    Friend WithEvents btDeconnecterTcp2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6SL1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UpDownSTART As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownLANE1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownLANE2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents UpDownTimerLane1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTimerLane2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownStartTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownLANE1Finish As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTimerLane1Finish As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownLANE2Finish As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTimerLane2Finish As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownLANE1Speed As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTimerLane1Speed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UpDownLANE2Speed As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTimerLane2Speed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents distanceL1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents distanceL2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonMetersL1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFeetsL1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMetersL2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFeetsL2 As System.Windows.Forms.RadioButton

End Class
