<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TimerSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplaySettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.Starter1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStartLine1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Starter2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStartLine2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colReactionL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colReactionL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColL1ST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColL2ST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.finishL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.finishL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNetL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNetL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSpeedL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSpeedL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TimerSettingsToolStripMenuItem, Me.DisplaySettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'TimerSettingsToolStripMenuItem
        '
        Me.TimerSettingsToolStripMenuItem.Name = "TimerSettingsToolStripMenuItem"
        Me.TimerSettingsToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.TimerSettingsToolStripMenuItem.Text = "Timer Settings"
        '
        'DisplaySettingsToolStripMenuItem
        '
        Me.DisplaySettingsToolStripMenuItem.Name = "DisplaySettingsToolStripMenuItem"
        Me.DisplaySettingsToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.DisplaySettingsToolStripMenuItem.Text = "Display settings"
        '
        'DataGrid1
        '
        Me.DataGrid1.AllowUserToAddRows = False
        Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Starter1, Me.colStartLine1, Me.Starter2, Me.colStartLine2, Me.colStart, Me.colReactionL1, Me.colReactionL2, Me.ColL1ST, Me.ColL2ST, Me.finishL1, Me.finishL2, Me.colNetL1, Me.colNetL2, Me.colSpeedL1, Me.colSpeedL2})
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid1.Location = New System.Drawing.Point(0, 24)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(1000, 537)
        Me.DataGrid1.TabIndex = 1
        '
        'Starter1
        '
        Me.Starter1.HeaderText = "Bib lane 1"
        Me.Starter1.Name = "Starter1"
        '
        'colStartLine1
        '
        Me.colStartLine1.HeaderText = "Start lane 1"
        Me.colStartLine1.Name = "colStartLine1"
        '
        'Starter2
        '
        Me.Starter2.HeaderText = "Bib lane 2"
        Me.Starter2.Name = "Starter2"
        '
        'colStartLine2
        '
        Me.colStartLine2.HeaderText = "Start lane 2"
        Me.colStartLine2.Name = "colStartLine2"
        '
        'colStart
        '
        Me.colStart.HeaderText = "Start signal"
        Me.colStart.Name = "colStart"
        '
        'colReactionL1
        '
        Me.colReactionL1.HeaderText = "Reaction lane 1"
        Me.colReactionL1.Name = "colReactionL1"
        '
        'colReactionL2
        '
        Me.colReactionL2.HeaderText = "Reaction lane 2"
        Me.colReactionL2.Name = "colReactionL2"
        '
        'ColL1ST
        '
        Me.ColL1ST.HeaderText = "Trap lane 1"
        Me.ColL1ST.Name = "ColL1ST"
        '
        'ColL2ST
        '
        Me.ColL2ST.HeaderText = "Trap lane 2"
        Me.ColL2ST.Name = "ColL2ST"
        '
        'finishL1
        '
        Me.finishL1.HeaderText = "Finish lane 1"
        Me.finishL1.Name = "finishL1"
        '
        'finishL2
        '
        Me.finishL2.HeaderText = "Finish lane 2"
        Me.finishL2.Name = "finishL2"
        '
        'colNetL1
        '
        Me.colNetL1.HeaderText = "Net time lane 1"
        Me.colNetL1.Name = "colNetL1"
        '
        'colNetL2
        '
        Me.colNetL2.HeaderText = "Net time lane 2"
        Me.colNetL2.Name = "colNetL2"
        '
        'colSpeedL1
        '
        Me.colSpeedL1.HeaderText = "Speed lane 1"
        Me.colSpeedL1.Name = "colSpeedL1"
        '
        'colSpeedL2
        '
        Me.colSpeedL2.HeaderText = "Speed lane 2"
        Me.colSpeedL2.Name = "colSpeedL2"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 561)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "Main"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TimerSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplaySettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Starter1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStartLine1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Starter2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStartLine2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReactionL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReactionL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColL1ST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColL2ST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents finishL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents finishL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNetL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNetL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSpeedL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSpeedL2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
