<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Help))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.About = New System.Windows.Forms.TabPage
        Me.TextBoxAbout = New System.Windows.Forms.TextBox
        Me.ReleaseNotes = New System.Windows.Forms.TabPage
        Me.TextBoxReleaseNotes = New System.Windows.Forms.TextBox
        Me.KnownIssues = New System.Windows.Forms.TabPage
        Me.TextBoxKnownIssues = New System.Windows.Forms.TextBox
        Me.HowitWorks = New System.Windows.Forms.TabPage
        Me.TextBoxHowItWorks = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.About.SuspendLayout()
        Me.ReleaseNotes.SuspendLayout()
        Me.KnownIssues.SuspendLayout()
        Me.HowitWorks.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(356, 280)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Controls.Add(Me.ReleaseNotes)
        Me.TabControl1.Controls.Add(Me.KnownIssues)
        Me.TabControl1.Controls.Add(Me.HowitWorks)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(411, 262)
        Me.TabControl1.TabIndex = 1
        '
        'About
        '
        Me.About.Controls.Add(Me.TextBoxAbout)
        Me.About.Location = New System.Drawing.Point(4, 22)
        Me.About.Name = "About"
        Me.About.Padding = New System.Windows.Forms.Padding(3)
        Me.About.Size = New System.Drawing.Size(403, 236)
        Me.About.TabIndex = 1
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'TextBoxAbout
        '
        Me.TextBoxAbout.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAbout.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxAbout.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxAbout.Multiline = True
        Me.TextBoxAbout.Name = "TextBoxAbout"
        Me.TextBoxAbout.ReadOnly = True
        Me.TextBoxAbout.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxAbout.Size = New System.Drawing.Size(397, 230)
        Me.TextBoxAbout.TabIndex = 2
        Me.TextBoxAbout.TabStop = False
        Me.TextBoxAbout.Text = resources.GetString("TextBoxAbout.Text")
        '
        'ReleaseNotes
        '
        Me.ReleaseNotes.Controls.Add(Me.TextBoxReleaseNotes)
        Me.ReleaseNotes.Location = New System.Drawing.Point(4, 22)
        Me.ReleaseNotes.Name = "ReleaseNotes"
        Me.ReleaseNotes.Padding = New System.Windows.Forms.Padding(3)
        Me.ReleaseNotes.Size = New System.Drawing.Size(403, 236)
        Me.ReleaseNotes.TabIndex = 0
        Me.ReleaseNotes.Text = "Release Notes"
        Me.ReleaseNotes.UseVisualStyleBackColor = True
        '
        'TextBoxReleaseNotes
        '
        Me.TextBoxReleaseNotes.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxReleaseNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxReleaseNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxReleaseNotes.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxReleaseNotes.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxReleaseNotes.Multiline = True
        Me.TextBoxReleaseNotes.Name = "TextBoxReleaseNotes"
        Me.TextBoxReleaseNotes.ReadOnly = True
        Me.TextBoxReleaseNotes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxReleaseNotes.Size = New System.Drawing.Size(397, 230)
        Me.TextBoxReleaseNotes.TabIndex = 1
        Me.TextBoxReleaseNotes.TabStop = False
        Me.TextBoxReleaseNotes.Text = resources.GetString("TextBoxReleaseNotes.Text")
        '
        'KnownIssues
        '
        Me.KnownIssues.Controls.Add(Me.TextBoxKnownIssues)
        Me.KnownIssues.Location = New System.Drawing.Point(4, 22)
        Me.KnownIssues.Name = "KnownIssues"
        Me.KnownIssues.Size = New System.Drawing.Size(403, 236)
        Me.KnownIssues.TabIndex = 3
        Me.KnownIssues.Text = "Known Issues"
        Me.KnownIssues.UseVisualStyleBackColor = True
        '
        'TextBoxKnownIssues
        '
        Me.TextBoxKnownIssues.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxKnownIssues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxKnownIssues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKnownIssues.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxKnownIssues.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxKnownIssues.Multiline = True
        Me.TextBoxKnownIssues.Name = "TextBoxKnownIssues"
        Me.TextBoxKnownIssues.ReadOnly = True
        Me.TextBoxKnownIssues.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxKnownIssues.Size = New System.Drawing.Size(403, 236)
        Me.TextBoxKnownIssues.TabIndex = 3
        Me.TextBoxKnownIssues.TabStop = False
        Me.TextBoxKnownIssues.Text = resources.GetString("TextBoxKnownIssues.Text")
        '
        'HowitWorks
        '
        Me.HowitWorks.Controls.Add(Me.TextBoxHowItWorks)
        Me.HowitWorks.Location = New System.Drawing.Point(4, 22)
        Me.HowitWorks.Name = "HowitWorks"
        Me.HowitWorks.Size = New System.Drawing.Size(403, 236)
        Me.HowitWorks.TabIndex = 2
        Me.HowitWorks.Text = "How it Works"
        Me.HowitWorks.UseVisualStyleBackColor = True
        '
        'TextBoxHowItWorks
        '
        Me.TextBoxHowItWorks.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxHowItWorks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxHowItWorks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHowItWorks.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxHowItWorks.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxHowItWorks.Multiline = True
        Me.TextBoxHowItWorks.Name = "TextBoxHowItWorks"
        Me.TextBoxHowItWorks.ReadOnly = True
        Me.TextBoxHowItWorks.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxHowItWorks.Size = New System.Drawing.Size(403, 236)
        Me.TextBoxHowItWorks.TabIndex = 3
        Me.TextBoxHowItWorks.TabStop = False
        Me.TextBoxHowItWorks.Text = resources.GetString("TextBoxHowItWorks.Text")
        '
        'Help
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OK_Button)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(220, 150)
        Me.Name = "Help"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remote Control Help Page:"
        Me.TabControl1.ResumeLayout(False)
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.ReleaseNotes.ResumeLayout(False)
        Me.ReleaseNotes.PerformLayout()
        Me.KnownIssues.ResumeLayout(False)
        Me.KnownIssues.PerformLayout()
        Me.HowitWorks.ResumeLayout(False)
        Me.HowitWorks.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ReleaseNotes As System.Windows.Forms.TabPage
    Friend WithEvents About As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxReleaseNotes As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAbout As System.Windows.Forms.TextBox
    Friend WithEvents HowitWorks As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxHowItWorks As System.Windows.Forms.TextBox
    Friend WithEvents KnownIssues As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxKnownIssues As System.Windows.Forms.TextBox

End Class
