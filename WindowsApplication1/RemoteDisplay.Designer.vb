<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteDisplay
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RemoteDisplay))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LabelL1RT1 = New System.Windows.Forms.Label()
        Me.LabelL1RT2 = New System.Windows.Forms.Label()
        Me.LabelL2RT1 = New System.Windows.Forms.Label()
        Me.LabelL2RT2 = New System.Windows.Forms.Label()
        Me.LabelJS1 = New System.Windows.Forms.Label()
        Me.LabelJS2 = New System.Windows.Forms.Label()
        Me.LabelJSDiff1 = New System.Windows.Forms.Label()
        Me.LabelJSDiff2 = New System.Windows.Forms.Label()
        Me.PictureBoxPerso1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPerso2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPerso3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLOGO = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp10 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp9 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp8 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp7 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp6 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp5 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp4 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp3 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp2 = New System.Windows.Forms.PictureBox()
        Me.PicBoxDisp1 = New System.Windows.Forms.PictureBox()
        Me.LabelBIB1 = New System.Windows.Forms.Label()
        Me.LabelBIB2 = New System.Windows.Forms.Label()
        Me.LabelTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBoxPerso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPerso2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPerso3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxDisp1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LabelL1RT1
        '
        Me.LabelL1RT1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelL1RT1.AutoSize = True
        Me.LabelL1RT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL1RT1.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelL1RT1.Location = New System.Drawing.Point(51, 593)
        Me.LabelL1RT1.Name = "LabelL1RT1"
        Me.LabelL1RT1.Size = New System.Drawing.Size(39, 54)
        Me.LabelL1RT1.TabIndex = 15
        Me.LabelL1RT1.Text = "-"
        '
        'LabelL1RT2
        '
        Me.LabelL1RT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelL1RT2.AutoSize = True
        Me.LabelL1RT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL1RT2.ForeColor = System.Drawing.Color.Yellow
        Me.LabelL1RT2.Location = New System.Drawing.Point(51, 667)
        Me.LabelL1RT2.Name = "LabelL1RT2"
        Me.LabelL1RT2.Size = New System.Drawing.Size(39, 54)
        Me.LabelL1RT2.TabIndex = 16
        Me.LabelL1RT2.Text = "-"
        '
        'LabelL2RT1
        '
        Me.LabelL2RT1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelL2RT1.AutoSize = True
        Me.LabelL2RT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL2RT1.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.LabelL2RT1.Location = New System.Drawing.Point(818, 593)
        Me.LabelL2RT1.Name = "LabelL2RT1"
        Me.LabelL2RT1.Size = New System.Drawing.Size(39, 54)
        Me.LabelL2RT1.TabIndex = 17
        Me.LabelL2RT1.Text = "-"
        '
        'LabelL2RT2
        '
        Me.LabelL2RT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelL2RT2.AutoSize = True
        Me.LabelL2RT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL2RT2.ForeColor = System.Drawing.Color.Yellow
        Me.LabelL2RT2.Location = New System.Drawing.Point(818, 667)
        Me.LabelL2RT2.Name = "LabelL2RT2"
        Me.LabelL2RT2.Size = New System.Drawing.Size(39, 54)
        Me.LabelL2RT2.TabIndex = 18
        Me.LabelL2RT2.Text = "-"
        '
        'LabelJS1
        '
        Me.LabelJS1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelJS1.AutoSize = True
        Me.LabelJS1.BackColor = System.Drawing.Color.Transparent
        Me.LabelJS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJS1.ForeColor = System.Drawing.Color.Red
        Me.LabelJS1.Location = New System.Drawing.Point(51, 750)
        Me.LabelJS1.Name = "LabelJS1"
        Me.LabelJS1.Size = New System.Drawing.Size(39, 54)
        Me.LabelJS1.TabIndex = 19
        Me.LabelJS1.Text = "-"
        '
        'LabelJS2
        '
        Me.LabelJS2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelJS2.AutoSize = True
        Me.LabelJS2.BackColor = System.Drawing.Color.Transparent
        Me.LabelJS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJS2.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelJS2.Location = New System.Drawing.Point(818, 750)
        Me.LabelJS2.Name = "LabelJS2"
        Me.LabelJS2.Size = New System.Drawing.Size(39, 54)
        Me.LabelJS2.TabIndex = 20
        Me.LabelJS2.Text = "-"
        '
        'LabelJSDiff1
        '
        Me.LabelJSDiff1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelJSDiff1.AutoSize = True
        Me.LabelJSDiff1.BackColor = System.Drawing.Color.Transparent
        Me.LabelJSDiff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJSDiff1.ForeColor = System.Drawing.Color.Red
        Me.LabelJSDiff1.Location = New System.Drawing.Point(51, 813)
        Me.LabelJSDiff1.Name = "LabelJSDiff1"
        Me.LabelJSDiff1.Size = New System.Drawing.Size(39, 54)
        Me.LabelJSDiff1.TabIndex = 21
        Me.LabelJSDiff1.Text = "-"
        '
        'LabelJSDiff2
        '
        Me.LabelJSDiff2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelJSDiff2.AutoSize = True
        Me.LabelJSDiff2.BackColor = System.Drawing.Color.Transparent
        Me.LabelJSDiff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJSDiff2.ForeColor = System.Drawing.Color.Red
        Me.LabelJSDiff2.Location = New System.Drawing.Point(818, 813)
        Me.LabelJSDiff2.Name = "LabelJSDiff2"
        Me.LabelJSDiff2.Size = New System.Drawing.Size(39, 54)
        Me.LabelJSDiff2.TabIndex = 22
        Me.LabelJSDiff2.Text = "-"
        '
        'PictureBoxPerso1
        '
        Me.PictureBoxPerso1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxPerso1.Location = New System.Drawing.Point(890, 16)
        Me.PictureBoxPerso1.Name = "PictureBoxPerso1"
        Me.PictureBoxPerso1.Size = New System.Drawing.Size(286, 140)
        Me.PictureBoxPerso1.TabIndex = 14
        Me.PictureBoxPerso1.TabStop = False
        '
        'PictureBoxPerso2
        '
        Me.PictureBoxPerso2.Location = New System.Drawing.Point(12, 162)
        Me.PictureBoxPerso2.Name = "PictureBoxPerso2"
        Me.PictureBoxPerso2.Size = New System.Drawing.Size(290, 140)
        Me.PictureBoxPerso2.TabIndex = 13
        Me.PictureBoxPerso2.TabStop = False
        '
        'PictureBoxPerso3
        '
        Me.PictureBoxPerso3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxPerso3.Location = New System.Drawing.Point(890, 162)
        Me.PictureBoxPerso3.Name = "PictureBoxPerso3"
        Me.PictureBoxPerso3.Size = New System.Drawing.Size(290, 140)
        Me.PictureBoxPerso3.TabIndex = 12
        Me.PictureBoxPerso3.TabStop = False
        '
        'PictureBoxLOGO
        '
        Me.PictureBoxLOGO.BackgroundImage = My.Resources.Resources.TH_LOGO
        Me.PictureBoxLOGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxLOGO.Location = New System.Drawing.Point(12, 16)
        Me.PictureBoxLOGO.Name = "PictureBoxLOGO"
        Me.PictureBoxLOGO.Size = New System.Drawing.Size(290, 73)
        Me.PictureBoxLOGO.TabIndex = 10
        Me.PictureBoxLOGO.TabStop = False
        '
        'PicBoxDisp10
        '
        Me.PicBoxDisp10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp10.Location = New System.Drawing.Point(599, 745)
        Me.PicBoxDisp10.Name = "PicBoxDisp10"
        Me.PicBoxDisp10.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp10.TabIndex = 9
        Me.PicBoxDisp10.TabStop = False
        '
        'PicBoxDisp9
        '
        Me.PicBoxDisp9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp9.Location = New System.Drawing.Point(453, 745)
        Me.PicBoxDisp9.Name = "PicBoxDisp9"
        Me.PicBoxDisp9.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp9.TabIndex = 8
        Me.PicBoxDisp9.TabStop = False
        '
        'PicBoxDisp8
        '
        Me.PicBoxDisp8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp8.Location = New System.Drawing.Point(599, 582)
        Me.PicBoxDisp8.Name = "PicBoxDisp8"
        Me.PicBoxDisp8.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp8.TabIndex = 7
        Me.PicBoxDisp8.TabStop = False
        '
        'PicBoxDisp7
        '
        Me.PicBoxDisp7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp7.Location = New System.Drawing.Point(453, 582)
        Me.PicBoxDisp7.Name = "PicBoxDisp7"
        Me.PicBoxDisp7.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp7.TabIndex = 6
        Me.PicBoxDisp7.TabStop = False
        '
        'PicBoxDisp6
        '
        Me.PicBoxDisp6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp6.Location = New System.Drawing.Point(599, 363)
        Me.PicBoxDisp6.Name = "PicBoxDisp6"
        Me.PicBoxDisp6.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp6.TabIndex = 5
        Me.PicBoxDisp6.TabStop = False
        '
        'PicBoxDisp5
        '
        Me.PicBoxDisp5.Location = New System.Drawing.Point(453, 363)
        Me.PicBoxDisp5.Name = "PicBoxDisp5"
        Me.PicBoxDisp5.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp5.TabIndex = 4
        Me.PicBoxDisp5.TabStop = False
        '
        'PicBoxDisp4
        '
        Me.PicBoxDisp4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp4.Location = New System.Drawing.Point(599, 196)
        Me.PicBoxDisp4.Name = "PicBoxDisp4"
        Me.PicBoxDisp4.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp4.TabIndex = 3
        Me.PicBoxDisp4.TabStop = False
        '
        'PicBoxDisp3
        '
        Me.PicBoxDisp3.Location = New System.Drawing.Point(453, 196)
        Me.PicBoxDisp3.Name = "PicBoxDisp3"
        Me.PicBoxDisp3.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp3.TabIndex = 2
        Me.PicBoxDisp3.TabStop = False
        '
        'PicBoxDisp2
        '
        Me.PicBoxDisp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBoxDisp2.Location = New System.Drawing.Point(599, 33)
        Me.PicBoxDisp2.Name = "PicBoxDisp2"
        Me.PicBoxDisp2.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp2.TabIndex = 1
        Me.PicBoxDisp2.TabStop = False
        '
        'PicBoxDisp1
        '
        Me.PicBoxDisp1.Location = New System.Drawing.Point(453, 33)
        Me.PicBoxDisp1.Name = "PicBoxDisp1"
        Me.PicBoxDisp1.Size = New System.Drawing.Size(140, 140)
        Me.PicBoxDisp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBoxDisp1.TabIndex = 0
        Me.PicBoxDisp1.TabStop = False
        '
        'LabelBIB1
        '
        Me.LabelBIB1.AutoSize = True
        Me.LabelBIB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBIB1.ForeColor = System.Drawing.Color.Aqua
        Me.LabelBIB1.Location = New System.Drawing.Point(12, 363)
        Me.LabelBIB1.Name = "LabelBIB1"
        Me.LabelBIB1.Size = New System.Drawing.Size(86, 120)
        Me.LabelBIB1.TabIndex = 23
        Me.LabelBIB1.Text = "-"
        '
        'LabelBIB2
        '
        Me.LabelBIB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelBIB2.AutoSize = True
        Me.LabelBIB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBIB2.ForeColor = System.Drawing.Color.Aqua
        Me.LabelBIB2.Location = New System.Drawing.Point(888, 363)
        Me.LabelBIB2.Name = "LabelBIB2"
        Me.LabelBIB2.Size = New System.Drawing.Size(86, 120)
        Me.LabelBIB2.TabIndex = 24
        Me.LabelBIB2.Text = "-"
        '
        'LabelTime
        '
        Me.LabelTime.AutoSize = True
        Me.LabelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime.ForeColor = System.Drawing.Color.Linen
        Me.LabelTime.Location = New System.Drawing.Point(128, 92)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(174, 46)
        Me.LabelTime.TabIndex = 25
        Me.LabelTime.Text = "00:00:00"
        '
        'RemoteDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1200, 900)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelTime)
        Me.Controls.Add(Me.LabelBIB2)
        Me.Controls.Add(Me.LabelBIB1)
        Me.Controls.Add(Me.LabelJSDiff2)
        Me.Controls.Add(Me.LabelJSDiff1)
        Me.Controls.Add(Me.LabelJS2)
        Me.Controls.Add(Me.LabelJS1)
        Me.Controls.Add(Me.LabelL2RT2)
        Me.Controls.Add(Me.LabelL2RT1)
        Me.Controls.Add(Me.LabelL1RT2)
        Me.Controls.Add(Me.LabelL1RT1)
        Me.Controls.Add(Me.PictureBoxPerso1)
        Me.Controls.Add(Me.PictureBoxPerso2)
        Me.Controls.Add(Me.PictureBoxPerso3)
        Me.Controls.Add(Me.PictureBoxLOGO)
        Me.Controls.Add(Me.PicBoxDisp10)
        Me.Controls.Add(Me.PicBoxDisp9)
        Me.Controls.Add(Me.PicBoxDisp8)
        Me.Controls.Add(Me.PicBoxDisp7)
        Me.Controls.Add(Me.PicBoxDisp6)
        Me.Controls.Add(Me.PicBoxDisp5)
        Me.Controls.Add(Me.PicBoxDisp4)
        Me.Controls.Add(Me.PicBoxDisp3)
        Me.Controls.Add(Me.PicBoxDisp2)
        Me.Controls.Add(Me.PicBoxDisp1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RemoteDisplay"
        Me.ShowIcon = False
        Me.Text = "RemoteDisplay"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxPerso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPerso2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPerso3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLOGO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxDisp1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicBoxDisp1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp6 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp7 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp8 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp9 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxDisp10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLOGO As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBoxPerso3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPerso2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPerso1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelL1RT1 As System.Windows.Forms.Label
    Friend WithEvents LabelL1RT2 As System.Windows.Forms.Label
    Friend WithEvents LabelL2RT1 As System.Windows.Forms.Label
    Friend WithEvents LabelL2RT2 As System.Windows.Forms.Label
    Friend WithEvents LabelJS1 As System.Windows.Forms.Label
    Friend WithEvents LabelJS2 As System.Windows.Forms.Label
    Friend WithEvents LabelJSDiff1 As System.Windows.Forms.Label
    Friend WithEvents LabelJSDiff2 As System.Windows.Forms.Label
    Friend WithEvents LabelBIB1 As System.Windows.Forms.Label
    Friend WithEvents LabelBIB2 As System.Windows.Forms.Label
    Friend WithEvents LabelTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
