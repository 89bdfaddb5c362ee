<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHowTo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHowTo))
        Me.picGameLogic = New System.Windows.Forms.PictureBox()
        Me.rtxRules = New System.Windows.Forms.RichTextBox()
        CType(Me.picGameLogic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picGameLogic
        '
        Me.picGameLogic.Image = Global.WindowsApplication1.My.Resources.Resources.RPSLS
        Me.picGameLogic.Location = New System.Drawing.Point(0, 167)
        Me.picGameLogic.Name = "picGameLogic"
        Me.picGameLogic.Size = New System.Drawing.Size(363, 400)
        Me.picGameLogic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGameLogic.TabIndex = 0
        Me.picGameLogic.TabStop = False
        '
        'rtxRules
        '
        Me.rtxRules.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxRules.Location = New System.Drawing.Point(0, 0)
        Me.rtxRules.Name = "rtxRules"
        Me.rtxRules.ReadOnly = True
        Me.rtxRules.Size = New System.Drawing.Size(363, 174)
        Me.rtxRules.TabIndex = 1
        Me.rtxRules.Text = resources.GetString("rtxRules.Text")
        '
        'frmHowTo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(363, 532)
        Me.Controls.Add(Me.picGameLogic)
        Me.Controls.Add(Me.rtxRules)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHowTo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "How to Play"
        CType(Me.picGameLogic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picGameLogic As System.Windows.Forms.PictureBox
    Friend WithEvents rtxRules As System.Windows.Forms.RichTextBox
End Class
