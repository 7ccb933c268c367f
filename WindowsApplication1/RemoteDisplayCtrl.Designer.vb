<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteDisplayCtrl
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RemoteDisplayCtrl))
        Me.ButtonGenerate = New System.Windows.Forms.Button()
        Me.ComboScreen = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonCustom1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonCloseCtrl = New System.Windows.Forms.Button()
        Me.ButtonCustom2 = New System.Windows.Forms.Button()
        Me.PictureBoxLOGO = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ButtonCustom3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonGenerate
        '
        Me.ButtonGenerate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonGenerate.Location = New System.Drawing.Point(198, 170)
        Me.ButtonGenerate.Name = "ButtonGenerate"
        Me.ButtonGenerate.Size = New System.Drawing.Size(117, 47)
        Me.ButtonGenerate.TabIndex = 0
        Me.ButtonGenerate.Text = "Generate"
        Me.ButtonGenerate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonGenerate.UseVisualStyleBackColor = True
        '
        'ComboScreen
        '
        Me.ComboScreen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboScreen.FormattingEnabled = True
        Me.ComboScreen.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboScreen.Location = New System.Drawing.Point(141, 184)
        Me.ComboScreen.Name = "ComboScreen"
        Me.ComboScreen.Size = New System.Drawing.Size(31, 21)
        Me.ComboScreen.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(12, 187)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select screen to display"
        '
        'ButtonCustom1
        '
        Me.ButtonCustom1.Location = New System.Drawing.Point(11, 52)
        Me.ButtonCustom1.Name = "ButtonCustom1"
        Me.ButtonCustom1.Size = New System.Drawing.Size(107, 23)
        Me.ButtonCustom1.TabIndex = 3
        Me.ButtonCustom1.Text = "Custom picture 1"
        Me.ButtonCustom1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(4, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 40)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'ButtonCloseCtrl
        '
        Me.ButtonCloseCtrl.Location = New System.Drawing.Point(335, 171)
        Me.ButtonCloseCtrl.Name = "ButtonCloseCtrl"
        Me.ButtonCloseCtrl.Size = New System.Drawing.Size(75, 47)
        Me.ButtonCloseCtrl.TabIndex = 5
        Me.ButtonCloseCtrl.Text = "Hide display"
        Me.ButtonCloseCtrl.UseVisualStyleBackColor = True
        '
        'ButtonCustom2
        '
        Me.ButtonCustom2.Location = New System.Drawing.Point(11, 81)
        Me.ButtonCustom2.Name = "ButtonCustom2"
        Me.ButtonCustom2.Size = New System.Drawing.Size(106, 23)
        Me.ButtonCustom2.TabIndex = 6
        Me.ButtonCustom2.Text = "Custom picture 2"
        Me.ButtonCustom2.UseVisualStyleBackColor = True
        '
        'PictureBoxLOGO
        '
        Me.PictureBoxLOGO.BackColor = System.Drawing.Color.Black
        Me.PictureBoxLOGO.BackgroundImage = My.Resources.Resources.TH_LOGO
        Me.PictureBoxLOGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxLOGO.Location = New System.Drawing.Point(151, 47)
        Me.PictureBoxLOGO.Name = "PictureBoxLOGO"
        Me.PictureBoxLOGO.Size = New System.Drawing.Size(112, 37)
        Me.PictureBoxLOGO.TabIndex = 11
        Me.PictureBoxLOGO.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(4, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(112, 40)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(4, 14)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 40)
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'ButtonCustom3
        '
        Me.ButtonCustom3.Location = New System.Drawing.Point(12, 110)
        Me.ButtonCustom3.Name = "ButtonCustom3"
        Me.ButtonCustom3.Size = New System.Drawing.Size(106, 23)
        Me.ButtonCustom3.TabIndex = 14
        Me.ButtonCustom3.Text = "Custom picture 3"
        Me.ButtonCustom3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(141, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(269, 137)
        Me.Panel1.TabIndex = 18
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(139, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 60)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Custom 3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(7, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 60)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Custom 2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(139, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 60)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Custom 1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(138, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Image optimal size: 290 x 140px"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(9, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Select image"
        '
        'RemoteDisplayCtrl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BackgroundImage = My.Resources.Resources.BACKGROUND
        Me.ClientSize = New System.Drawing.Size(422, 230)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonGenerate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ButtonCloseCtrl)
        Me.Controls.Add(Me.ButtonCustom3)
        Me.Controls.Add(Me.PictureBoxLOGO)
        Me.Controls.Add(Me.ButtonCustom2)
        Me.Controls.Add(Me.ButtonCustom1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboScreen)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RemoteDisplayCtrl"
        Me.Text = "Display settings"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLOGO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGenerate As System.Windows.Forms.Button
    Friend WithEvents ComboScreen As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonCustom1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCloseCtrl As System.Windows.Forms.Button
    Friend WithEvents ButtonCustom2 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxLOGO As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCustom3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
