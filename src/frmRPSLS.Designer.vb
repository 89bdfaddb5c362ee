<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRPSLS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRPSLS))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblOutcome = New System.Windows.Forms.Label()
        Me.picComputerChoice = New System.Windows.Forms.PictureBox()
        Me.btnSpock = New System.Windows.Forms.Button()
        Me.btnLizard = New System.Windows.Forms.Button()
        Me.btnScissors = New System.Windows.Forms.Button()
        Me.btnPaper = New System.Windows.Forms.Button()
        Me.btnRock = New System.Windows.Forms.Button()
        Me.lblRock = New System.Windows.Forms.Label()
        Me.lblPaper = New System.Windows.Forms.Label()
        Me.lblScissors = New System.Windows.Forms.Label()
        Me.lblSpock = New System.Windows.Forms.Label()
        Me.lblLizard = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCompPick = New System.Windows.Forms.Label()
        Me.lblYourPickLiz = New System.Windows.Forms.Label()
        Me.lblYourPickRock = New System.Windows.Forms.Label()
        Me.lblYourPickPap = New System.Windows.Forms.Label()
        Me.lblYourPickSci = New System.Windows.Forms.Label()
        Me.lblYourPickSpo = New System.Windows.Forms.Label()
        Me.lblGameTally = New System.Windows.Forms.Label()
        Me.lblWins = New System.Windows.Forms.Label()
        Me.lblLosses = New System.Windows.Forms.Label()
        Me.lblTies = New System.Windows.Forms.Label()
        Me.lblNumWins = New System.Windows.Forms.Label()
        Me.lblNumLosses = New System.Windows.Forms.Label()
        Me.lblNumTies = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picComputerChoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(559, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToPlayToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HowToPlayToolStripMenuItem
        '
        Me.HowToPlayToolStripMenuItem.Name = "HowToPlayToolStripMenuItem"
        Me.HowToPlayToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.HowToPlayToolStripMenuItem.Text = "How to &Play"
        '
        'lblOutcome
        '
        Me.lblOutcome.AutoSize = True
        Me.lblOutcome.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutcome.Location = New System.Drawing.Point(9, 118)
        Me.lblOutcome.Name = "lblOutcome"
        Me.lblOutcome.Size = New System.Drawing.Size(184, 25)
        Me.lblOutcome.TabIndex = 8
        Me.lblOutcome.Text = "Pick your poison"
        '
        'picComputerChoice
        '
        Me.picComputerChoice.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.picComputerChoice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picComputerChoice.Location = New System.Drawing.Point(213, 280)
        Me.picComputerChoice.Name = "picComputerChoice"
        Me.picComputerChoice.Size = New System.Drawing.Size(128, 126)
        Me.picComputerChoice.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picComputerChoice.TabIndex = 7
        Me.picComputerChoice.TabStop = False
        '
        'btnSpock
        '
        Me.btnSpock.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.btnSpock.BackgroundImage = My.Resources.Resources.spock
        Me.btnSpock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSpock.Location = New System.Drawing.Point(342, 477)
        Me.btnSpock.Name = "btnSpock"
        Me.btnSpock.Size = New System.Drawing.Size(129, 126)
        Me.btnSpock.TabIndex = 2
        Me.btnSpock.UseVisualStyleBackColor = False
        '
        'btnLizard
        '
        Me.btnLizard.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.btnLizard.BackgroundImage = My.Resources.Resources.lizard
        Me.btnLizard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLizard.Location = New System.Drawing.Point(86, 477)
        Me.btnLizard.Name = "btnLizard"
        Me.btnLizard.Size = New System.Drawing.Size(129, 126)
        Me.btnLizard.TabIndex = 3
        Me.btnLizard.UseVisualStyleBackColor = False
        '
        'btnScissors
        '
        Me.btnScissors.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.btnScissors.BackgroundImage = My.Resources.Resources.scissors
        Me.btnScissors.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnScissors.Location = New System.Drawing.Point(410, 246)
        Me.btnScissors.Name = "btnScissors"
        Me.btnScissors.Size = New System.Drawing.Size(129, 126)
        Me.btnScissors.TabIndex = 1
        Me.btnScissors.UseVisualStyleBackColor = False
        '
        'btnPaper
        '
        Me.btnPaper.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.btnPaper.BackgroundImage = My.Resources.Resources.paper
        Me.btnPaper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPaper.Location = New System.Drawing.Point(210, 68)
        Me.btnPaper.Name = "btnPaper"
        Me.btnPaper.Size = New System.Drawing.Size(129, 126)
        Me.btnPaper.TabIndex = 0
        Me.btnPaper.UseVisualStyleBackColor = False
        '
        'btnRock
        '
        Me.btnRock.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.btnRock.BackgroundImage = My.Resources.Resources.rock
        Me.btnRock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnRock.Location = New System.Drawing.Point(14, 246)
        Me.btnRock.Name = "btnRock"
        Me.btnRock.Size = New System.Drawing.Size(129, 126)
        Me.btnRock.TabIndex = 4
        Me.btnRock.UseVisualStyleBackColor = False
        '
        'lblRock
        '
        Me.lblRock.AutoSize = True
        Me.lblRock.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRock.Location = New System.Drawing.Point(50, 222)
        Me.lblRock.Name = "lblRock"
        Me.lblRock.Size = New System.Drawing.Size(56, 23)
        Me.lblRock.TabIndex = 9
        Me.lblRock.Text = "Rock"
        '
        'lblPaper
        '
        Me.lblPaper.AutoSize = True
        Me.lblPaper.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaper.Location = New System.Drawing.Point(243, 42)
        Me.lblPaper.Name = "lblPaper"
        Me.lblPaper.Size = New System.Drawing.Size(63, 23)
        Me.lblPaper.TabIndex = 10
        Me.lblPaper.Text = "Paper"
        '
        'lblScissors
        '
        Me.lblScissors.AutoSize = True
        Me.lblScissors.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScissors.Location = New System.Drawing.Point(430, 222)
        Me.lblScissors.Name = "lblScissors"
        Me.lblScissors.Size = New System.Drawing.Size(89, 23)
        Me.lblScissors.TabIndex = 11
        Me.lblScissors.Text = "Scissors"
        '
        'lblSpock
        '
        Me.lblSpock.AutoSize = True
        Me.lblSpock.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpock.Location = New System.Drawing.Point(372, 451)
        Me.lblSpock.Name = "lblSpock"
        Me.lblSpock.Size = New System.Drawing.Size(68, 23)
        Me.lblSpock.TabIndex = 12
        Me.lblSpock.Text = "Spock"
        '
        'lblLizard
        '
        Me.lblLizard.AutoSize = True
        Me.lblLizard.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLizard.Location = New System.Drawing.Point(116, 451)
        Me.lblLizard.Name = "lblLizard"
        Me.lblLizard.Size = New System.Drawing.Size(68, 23)
        Me.lblLizard.TabIndex = 13
        Me.lblLizard.Text = "Lizard"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(206, 409)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 23)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Computer Pick"
        '
        'lblCompPick
        '
        Me.lblCompPick.AutoSize = True
        Me.lblCompPick.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompPick.Location = New System.Drawing.Point(234, 254)
        Me.lblCompPick.Name = "lblCompPick"
        Me.lblCompPick.Size = New System.Drawing.Size(64, 23)
        Me.lblCompPick.TabIndex = 15
        Me.lblCompPick.Text = "ROCK"
        Me.lblCompPick.Visible = False
        '
        'lblYourPickLiz
        '
        Me.lblYourPickLiz.AutoSize = True
        Me.lblYourPickLiz.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourPickLiz.Location = New System.Drawing.Point(102, 606)
        Me.lblYourPickLiz.Name = "lblYourPickLiz"
        Me.lblYourPickLiz.Size = New System.Drawing.Size(99, 23)
        Me.lblYourPickLiz.TabIndex = 20
        Me.lblYourPickLiz.Text = "Your Pick"
        Me.lblYourPickLiz.Visible = False
        '
        'lblYourPickRock
        '
        Me.lblYourPickRock.AutoSize = True
        Me.lblYourPickRock.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourPickRock.Location = New System.Drawing.Point(33, 375)
        Me.lblYourPickRock.Name = "lblYourPickRock"
        Me.lblYourPickRock.Size = New System.Drawing.Size(99, 23)
        Me.lblYourPickRock.TabIndex = 21
        Me.lblYourPickRock.Text = "Your Pick"
        Me.lblYourPickRock.Visible = False
        '
        'lblYourPickPap
        '
        Me.lblYourPickPap.AutoSize = True
        Me.lblYourPickPap.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourPickPap.Location = New System.Drawing.Point(226, 197)
        Me.lblYourPickPap.Name = "lblYourPickPap"
        Me.lblYourPickPap.Size = New System.Drawing.Size(99, 23)
        Me.lblYourPickPap.TabIndex = 22
        Me.lblYourPickPap.Text = "Your Pick"
        Me.lblYourPickPap.Visible = False
        '
        'lblYourPickSci
        '
        Me.lblYourPickSci.AutoSize = True
        Me.lblYourPickSci.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourPickSci.Location = New System.Drawing.Point(430, 375)
        Me.lblYourPickSci.Name = "lblYourPickSci"
        Me.lblYourPickSci.Size = New System.Drawing.Size(99, 23)
        Me.lblYourPickSci.TabIndex = 23
        Me.lblYourPickSci.Text = "Your Pick"
        Me.lblYourPickSci.Visible = False
        '
        'lblYourPickSpo
        '
        Me.lblYourPickSpo.AutoSize = True
        Me.lblYourPickSpo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourPickSpo.Location = New System.Drawing.Point(356, 606)
        Me.lblYourPickSpo.Name = "lblYourPickSpo"
        Me.lblYourPickSpo.Size = New System.Drawing.Size(99, 23)
        Me.lblYourPickSpo.TabIndex = 24
        Me.lblYourPickSpo.Text = "Your Pick"
        Me.lblYourPickSpo.Visible = False
        '
        'lblGameTally
        '
        Me.lblGameTally.AutoSize = True
        Me.lblGameTally.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameTally.Location = New System.Drawing.Point(424, 26)
        Me.lblGameTally.Name = "lblGameTally"
        Me.lblGameTally.Size = New System.Drawing.Size(127, 23)
        Me.lblGameTally.TabIndex = 25
        Me.lblGameTally.Text = "Game Tally:"
        '
        'lblWins
        '
        Me.lblWins.AutoSize = True
        Me.lblWins.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWins.Location = New System.Drawing.Point(418, 49)
        Me.lblWins.Name = "lblWins"
        Me.lblWins.Size = New System.Drawing.Size(39, 16)
        Me.lblWins.TabIndex = 26
        Me.lblWins.Text = "Wins"
        '
        'lblLosses
        '
        Me.lblLosses.AutoSize = True
        Me.lblLosses.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosses.Location = New System.Drawing.Point(463, 49)
        Me.lblLosses.Name = "lblLosses"
        Me.lblLosses.Size = New System.Drawing.Size(52, 16)
        Me.lblLosses.TabIndex = 27
        Me.lblLosses.Text = "Losses"
        '
        'lblTies
        '
        Me.lblTies.AutoSize = True
        Me.lblTies.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTies.Location = New System.Drawing.Point(521, 49)
        Me.lblTies.Name = "lblTies"
        Me.lblTies.Size = New System.Drawing.Size(35, 16)
        Me.lblTies.TabIndex = 28
        Me.lblTies.Text = "Ties"
        '
        'lblNumWins
        '
        Me.lblNumWins.AutoSize = True
        Me.lblNumWins.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumWins.Location = New System.Drawing.Point(429, 68)
        Me.lblNumWins.Name = "lblNumWins"
        Me.lblNumWins.Size = New System.Drawing.Size(16, 16)
        Me.lblNumWins.TabIndex = 29
        Me.lblNumWins.Text = "0"
        '
        'lblNumLosses
        '
        Me.lblNumLosses.AutoSize = True
        Me.lblNumLosses.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumLosses.Location = New System.Drawing.Point(479, 68)
        Me.lblNumLosses.Name = "lblNumLosses"
        Me.lblNumLosses.Size = New System.Drawing.Size(16, 16)
        Me.lblNumLosses.TabIndex = 30
        Me.lblNumLosses.Text = "0"
        '
        'lblNumTies
        '
        Me.lblNumTies.AutoSize = True
        Me.lblNumTies.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumTies.Location = New System.Drawing.Point(531, 68)
        Me.lblNumTies.Name = "lblNumTies"
        Me.lblNumTies.Size = New System.Drawing.Size(16, 16)
        Me.lblNumTies.TabIndex = 31
        Me.lblNumTies.Text = "0"
        '
        'frmRPSLS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(559, 637)
        Me.Controls.Add(Me.lblNumTies)
        Me.Controls.Add(Me.lblNumLosses)
        Me.Controls.Add(Me.lblNumWins)
        Me.Controls.Add(Me.lblTies)
        Me.Controls.Add(Me.lblLosses)
        Me.Controls.Add(Me.lblWins)
        Me.Controls.Add(Me.lblGameTally)
        Me.Controls.Add(Me.lblYourPickSpo)
        Me.Controls.Add(Me.lblYourPickSci)
        Me.Controls.Add(Me.lblYourPickPap)
        Me.Controls.Add(Me.lblYourPickRock)
        Me.Controls.Add(Me.lblYourPickLiz)
        Me.Controls.Add(Me.lblCompPick)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblLizard)
        Me.Controls.Add(Me.lblSpock)
        Me.Controls.Add(Me.lblScissors)
        Me.Controls.Add(Me.lblPaper)
        Me.Controls.Add(Me.lblRock)
        Me.Controls.Add(Me.lblOutcome)
        Me.Controls.Add(Me.picComputerChoice)
        Me.Controls.Add(Me.btnSpock)
        Me.Controls.Add(Me.btnLizard)
        Me.Controls.Add(Me.btnScissors)
        Me.Controls.Add(Me.btnPaper)
        Me.Controls.Add(Me.btnRock)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmRPSLS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rock, Paper, Scissors, Lizard, Spock"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picComputerChoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToPlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRock As System.Windows.Forms.Button
    Friend WithEvents btnPaper As System.Windows.Forms.Button
    Friend WithEvents btnScissors As System.Windows.Forms.Button
    Friend WithEvents btnLizard As System.Windows.Forms.Button
    Friend WithEvents btnSpock As System.Windows.Forms.Button
    Friend WithEvents picComputerChoice As System.Windows.Forms.PictureBox
    Friend WithEvents lblOutcome As System.Windows.Forms.Label
    Friend WithEvents lblRock As System.Windows.Forms.Label
    Friend WithEvents lblPaper As System.Windows.Forms.Label
    Friend WithEvents lblScissors As System.Windows.Forms.Label
    Friend WithEvents lblSpock As System.Windows.Forms.Label
    Friend WithEvents lblLizard As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCompPick As System.Windows.Forms.Label
    Friend WithEvents lblYourPickLiz As System.Windows.Forms.Label
    Friend WithEvents lblYourPickRock As System.Windows.Forms.Label
    Friend WithEvents lblYourPickPap As System.Windows.Forms.Label
    Friend WithEvents lblYourPickSci As System.Windows.Forms.Label
    Friend WithEvents lblYourPickSpo As System.Windows.Forms.Label
    Friend WithEvents lblGameTally As System.Windows.Forms.Label
    Friend WithEvents lblWins As System.Windows.Forms.Label
    Friend WithEvents lblLosses As System.Windows.Forms.Label
    Friend WithEvents lblTies As System.Windows.Forms.Label
    Friend WithEvents lblNumWins As System.Windows.Forms.Label
    Friend WithEvents lblNumLosses As System.Windows.Forms.Label
    Friend WithEvents lblNumTies As System.Windows.Forms.Label

End Class
