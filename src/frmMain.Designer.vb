<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.radLetters = New System.Windows.Forms.RadioButton()
        Me.radNumbers = New System.Windows.Forms.RadioButton()
        Me.radCharacters = New System.Windows.Forms.RadioButton()
        Me.radEverything = New System.Windows.Forms.RadioButton()
        Me.chkShowPic = New System.Windows.Forms.CheckBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.picGhostBust = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        CType(Me.picGhostBust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(102, 373)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(363, 20)
        Me.txtInput.TabIndex = 0
        '
        'radLetters
        '
        Me.radLetters.AutoSize = True
        Me.radLetters.Location = New System.Drawing.Point(102, 402)
        Me.radLetters.Name = "radLetters"
        Me.radLetters.Size = New System.Drawing.Size(57, 17)
        Me.radLetters.TabIndex = 1
        Me.radLetters.TabStop = True
        Me.radLetters.Text = "&Letters"
        Me.radLetters.UseVisualStyleBackColor = True
        '
        'radNumbers
        '
        Me.radNumbers.AutoSize = True
        Me.radNumbers.Location = New System.Drawing.Point(198, 401)
        Me.radNumbers.Name = "radNumbers"
        Me.radNumbers.Size = New System.Drawing.Size(67, 17)
        Me.radNumbers.TabIndex = 2
        Me.radNumbers.TabStop = True
        Me.radNumbers.Text = "&Numbers"
        Me.radNumbers.UseVisualStyleBackColor = True
        '
        'radCharacters
        '
        Me.radCharacters.AutoSize = True
        Me.radCharacters.Location = New System.Drawing.Point(294, 401)
        Me.radCharacters.Name = "radCharacters"
        Me.radCharacters.Size = New System.Drawing.Size(76, 17)
        Me.radCharacters.TabIndex = 3
        Me.radCharacters.TabStop = True
        Me.radCharacters.Text = "&Characters"
        Me.radCharacters.UseVisualStyleBackColor = True
        '
        'radEverything
        '
        Me.radEverything.AutoSize = True
        Me.radEverything.Location = New System.Drawing.Point(390, 401)
        Me.radEverything.Name = "radEverything"
        Me.radEverything.Size = New System.Drawing.Size(75, 17)
        Me.radEverything.TabIndex = 4
        Me.radEverything.TabStop = True
        Me.radEverything.Text = "&Everything"
        Me.radEverything.UseVisualStyleBackColor = True
        '
        'chkShowPic
        '
        Me.chkShowPic.AutoSize = True
        Me.chkShowPic.BackColor = System.Drawing.Color.Black
        Me.chkShowPic.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.chkShowPic.Location = New System.Drawing.Point(249, 59)
        Me.chkShowPic.Name = "chkShowPic"
        Me.chkShowPic.Size = New System.Drawing.Size(89, 17)
        Me.chkShowPic.TabIndex = 5
        Me.chkShowPic.Text = "&Show Picture"
        Me.chkShowPic.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(265, 432)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'picGhostBust
        '
        Me.picGhostBust.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.picGhostBust.Image = Global.WindowsApplication1.My.Resources.Resources.ghostbusters_neutrino_wand
        Me.picGhostBust.Location = New System.Drawing.Point(152, 75)
        Me.picGhostBust.Name = "picGhostBust"
        Me.picGhostBust.Size = New System.Drawing.Size(297, 132)
        Me.picGhostBust.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picGhostBust.TabIndex = 8
        Me.picGhostBust.TabStop = False
        Me.picGhostBust.Visible = False
        '
        'picBackground
        '
        Me.picBackground.Image = Global.WindowsApplication1.My.Resources.Resources.Movie_Screen_Ian_Pelrenex
        Me.picBackground.Location = New System.Drawing.Point(12, 12)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(563, 337)
        Me.picBackground.TabIndex = 7
        Me.picBackground.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(587, 467)
        Me.Controls.Add(Me.chkShowPic)
        Me.Controls.Add(Me.picGhostBust)
        Me.Controls.Add(Me.picBackground)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.radEverything)
        Me.Controls.Add(Me.radCharacters)
        Me.Controls.Add(Me.radNumbers)
        Me.Controls.Add(Me.radLetters)
        Me.Controls.Add(Me.txtInput)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(603, 505)
        Me.MinimumSize = New System.Drawing.Size(603, 505)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.DimGray
        CType(Me.picGhostBust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents radLetters As System.Windows.Forms.RadioButton
    Friend WithEvents radNumbers As System.Windows.Forms.RadioButton
    Friend WithEvents radCharacters As System.Windows.Forms.RadioButton
    Friend WithEvents radEverything As System.Windows.Forms.RadioButton
    Friend WithEvents chkShowPic As System.Windows.Forms.CheckBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents picGhostBust As System.Windows.Forms.PictureBox

End Class
