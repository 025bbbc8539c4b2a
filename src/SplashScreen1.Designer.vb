<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SplashScreen1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend WithEvents Version As Label
    Friend WithEvents MainLayoutPanel As TableLayoutPanel
    Private components As ComponentModel.IContainer
    <DebuggerStepThrough>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(SplashScreen1))
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Affiliate_textbox = New System.Windows.Forms.TextBox()
        Me.Donation_btn = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Mainpage_btn = New System.Windows.Forms.Button()
        Me.instagramlink = New System.Windows.Forms.Button()
        Me.facebooklink = New System.Windows.Forms.Button()
        Me.Twitterlink = New System.Windows.Forms.Button()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Version = New System.Windows.Forms.Label()
        Me.Natidcontacts = New System.Windows.Forms.TextBox()
        Me.MainLayoutPanel.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainLayoutPanel.AutoSize = True
        Me.MainLayoutPanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.MainLayoutPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainLayoutPanel.ColumnCount = 2
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 243.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 257.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.Controls.Add(Me.RichTextBox1, 1, 0)
        Me.MainLayoutPanel.Controls.Add(Me.GroupBox7, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.RichTextBox3, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.GroupBox1, 1, 1)
        Me.MainLayoutPanel.ForeColor = System.Drawing.Color.DarkKhaki
        Me.MainLayoutPanel.Location = New System.Drawing.Point(-1, -2)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.MainLayoutPanel.RowCount = 3
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 306.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 161.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(500, 561)
        Me.MainLayoutPanel.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.RichTextBox1.Location = New System.Drawing.Point(246, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(251, 300)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Affiliate_textbox)
        Me.GroupBox7.Controls.Add(Me.Donation_btn)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Mainpage_btn)
        Me.GroupBox7.Controls.Add(Me.instagramlink)
        Me.GroupBox7.Controls.Add(Me.facebooklink)
        Me.GroupBox7.Controls.Add(Me.Twitterlink)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkKhaki
        Me.GroupBox7.Location = New System.Drawing.Point(3, 309)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(237, 155)
        Me.GroupBox7.TabIndex = 54
        Me.GroupBox7.TabStop = False
        '
        'Affiliate_textbox
        '
        Me.Affiliate_textbox.BackColor = System.Drawing.SystemColors.InfoText
        Me.Affiliate_textbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Affiliate_textbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Affiliate_textbox.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Affiliate_textbox.Location = New System.Drawing.Point(18, 103)
        Me.Affiliate_textbox.Multiline = True
        Me.Affiliate_textbox.Name = "Affiliate_textbox"
        Me.Affiliate_textbox.ReadOnly = True
        Me.Affiliate_textbox.Size = New System.Drawing.Size(189, 27)
        Me.Affiliate_textbox.TabIndex = 6
        '
        'Donation_btn
        '
        Me.Donation_btn.AutoSize = True
        Me.Donation_btn.BackColor = System.Drawing.Color.Transparent
        Me.Donation_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Donation_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Donation_btn.Location = New System.Drawing.Point(78, 20)
        Me.Donation_btn.Name = "Donation_btn"
        Me.Donation_btn.Size = New System.Drawing.Size(77, 13)
        Me.Donation_btn.TabIndex = 62
        Me.Donation_btn.Text = "Donation page"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label15.Location = New System.Drawing.Point(75, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 13)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Social Networks"
        '
        'Mainpage_btn
        '
        Me.Mainpage_btn.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Mainpage_btn.BackgroundImage = My.Resources.Resources.logotipo
        Me.Mainpage_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Mainpage_btn.FlatAppearance.BorderSize = 0
        Me.Mainpage_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mainpage_btn.Location = New System.Drawing.Point(6, 11)
        Me.Mainpage_btn.Name = "Mainpage_btn"
        Me.Mainpage_btn.Size = New System.Drawing.Size(66, 47)
        Me.Mainpage_btn.TabIndex = 8
        Me.Mainpage_btn.UseVisualStyleBackColor = False
        '
        'instagramlink
        '
        Me.instagramlink.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.instagramlink.BackgroundImage = My.Resources.Resources.insta
        Me.instagramlink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.instagramlink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.instagramlink.ForeColor = System.Drawing.Color.Black
        Me.instagramlink.Location = New System.Drawing.Point(18, 61)
        Me.instagramlink.Name = "instagramlink"
        Me.instagramlink.Size = New System.Drawing.Size(37, 37)
        Me.instagramlink.TabIndex = 59
        Me.instagramlink.UseVisualStyleBackColor = False
        '
        'facebooklink
        '
        Me.facebooklink.BackColor = System.Drawing.Color.Black
        Me.facebooklink.BackgroundImage = My.Resources.Resources.facebook
        Me.facebooklink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.facebooklink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.facebooklink.ForeColor = System.Drawing.Color.Black
        Me.facebooklink.Location = New System.Drawing.Point(170, 60)
        Me.facebooklink.Name = "facebooklink"
        Me.facebooklink.Size = New System.Drawing.Size(37, 37)
        Me.facebooklink.TabIndex = 61
        Me.facebooklink.UseVisualStyleBackColor = False
        '
        'Twitterlink
        '
        Me.Twitterlink.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Twitterlink.BackgroundImage = My.Resources.Resources.twitter
        Me.Twitterlink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Twitterlink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Twitterlink.ForeColor = System.Drawing.Color.Black
        Me.Twitterlink.Location = New System.Drawing.Point(97, 60)
        Me.Twitterlink.Name = "Twitterlink"
        Me.Twitterlink.Size = New System.Drawing.Size(37, 37)
        Me.Twitterlink.TabIndex = 60
        Me.Twitterlink.UseVisualStyleBackColor = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.ForeColor = System.Drawing.Color.DarkKhaki
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(237, 300)
        Me.RichTextBox3.TabIndex = 4
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Version)
        Me.GroupBox1.Controls.Add(Me.Natidcontacts)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(246, 309)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 155)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        '
        'Version
        '
        Me.Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Version.Location = New System.Drawing.Point(165, 134)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(101, 25)
        Me.Version.TabIndex = 1
        Me.Version.Text = "Close here"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Natidcontacts
        '
        Me.Natidcontacts.BackColor = System.Drawing.SystemColors.InfoText
        Me.Natidcontacts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Natidcontacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Natidcontacts.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Natidcontacts.Location = New System.Drawing.Point(6, 12)
        Me.Natidcontacts.Multiline = True
        Me.Natidcontacts.Name = "Natidcontacts"
        Me.Natidcontacts.ReadOnly = True
        Me.Natidcontacts.Size = New System.Drawing.Size(219, 100)
        Me.Natidcontacts.TabIndex = 5
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents RichTextBox3 As RichTextBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Donation_btn As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Mainpage_btn As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Natidcontacts As TextBox
    Friend WithEvents Affiliate_textbox As TextBox
    Friend WithEvents instagramlink As Button
    Friend WithEvents facebooklink As Button
    Friend WithEvents Twitterlink As Button
End Class
