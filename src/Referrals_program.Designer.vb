<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Referrals_program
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Referrals_program))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.referralcode_label = New System.Windows.Forms.Label()
        Me.shareemail_btn = New System.Windows.Forms.Label()
        Me.Examples = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.close_btn = New System.Windows.Forms.Label()
        Me.instagramlink = New System.Windows.Forms.Button()
        Me.facebooklink = New System.Windows.Forms.Button()
        Me.Twitterlink = New System.Windows.Forms.Button()
        Me.Affiliate_textbox = New System.Windows.Forms.TextBox()
        Me.Numberofdayslabel = New System.Windows.Forms.Label()
        Me.Convert_btn = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.affiliate_points2 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Affiliate_code_textbox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.howitworks_btn = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Checkourguidebtn = New System.Windows.Forms.Label()
        Me.buylifetimepremium = New System.Windows.Forms.Label()
        Me.buypremiumpoints = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.referralcode_label)
        Me.GroupBox2.Controls.Add(Me.shareemail_btn)
        Me.GroupBox2.Controls.Add(Me.Examples)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.close_btn)
        Me.GroupBox2.Controls.Add(Me.instagramlink)
        Me.GroupBox2.Controls.Add(Me.facebooklink)
        Me.GroupBox2.Controls.Add(Me.Twitterlink)
        Me.GroupBox2.Controls.Add(Me.Affiliate_textbox)
        Me.GroupBox2.Controls.Add(Me.Numberofdayslabel)
        Me.GroupBox2.Controls.Add(Me.Convert_btn)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.affiliate_points2)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Affiliate_code_textbox)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.howitworks_btn)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.GroupBox2.Location = New System.Drawing.Point(7, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 557)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Referrals Program:"
        '
        'referralcode_label
        '
        Me.referralcode_label.AutoSize = True
        Me.referralcode_label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.referralcode_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.referralcode_label.ForeColor = System.Drawing.Color.DarkKhaki
        Me.referralcode_label.Location = New System.Drawing.Point(4, 529)
        Me.referralcode_label.Name = "referralcode_label"
        Me.referralcode_label.Size = New System.Drawing.Size(243, 17)
        Me.referralcode_label.TabIndex = 88
        Me.referralcode_label.Text = "Click here if you have a referral code"
        '
        'shareemail_btn
        '
        Me.shareemail_btn.AutoSize = True
        Me.shareemail_btn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shareemail_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shareemail_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.shareemail_btn.Location = New System.Drawing.Point(54, 171)
        Me.shareemail_btn.Name = "shareemail_btn"
        Me.shareemail_btn.Size = New System.Drawing.Size(133, 22)
        Me.shareemail_btn.TabIndex = 87
        Me.shareemail_btn.Text = "Share my email"
        '
        'Examples
        '
        Me.Examples.BackColor = System.Drawing.SystemColors.InfoText
        Me.Examples.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Examples.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Examples.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Examples.Location = New System.Drawing.Point(6, 356)
        Me.Examples.Multiline = True
        Me.Examples.Name = "Examples"
        Me.Examples.ReadOnly = True
        Me.Examples.Size = New System.Drawing.Size(242, 174)
        Me.Examples.TabIndex = 87
        Me.Examples.Text = resources.GetString("Examples.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label3.Location = New System.Drawing.Point(13, 336)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Examples:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1.Location = New System.Drawing.Point(6, 258)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 32)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Get extra premium days by sharing our project :"
        '
        'close_btn
        '
        Me.close_btn.AutoSize = True
        Me.close_btn.BackColor = System.Drawing.Color.Transparent
        Me.close_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.close_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.close_btn.Location = New System.Drawing.Point(227, 10)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(20, 20)
        Me.close_btn.TabIndex = 73
        Me.close_btn.Text = "X"
        '
        'instagramlink
        '
        Me.instagramlink.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.instagramlink.BackgroundImage = My.Resources.Resources.insta
        Me.instagramlink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.instagramlink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.instagramlink.ForeColor = System.Drawing.Color.Black
        Me.instagramlink.Location = New System.Drawing.Point(16, 296)
        Me.instagramlink.Name = "instagramlink"
        Me.instagramlink.Size = New System.Drawing.Size(37, 37)
        Me.instagramlink.TabIndex = 80
        Me.instagramlink.UseVisualStyleBackColor = False
        '
        'facebooklink
        '
        Me.facebooklink.BackColor = System.Drawing.Color.Black
        Me.facebooklink.BackgroundImage = My.Resources.Resources.facebook
        Me.facebooklink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.facebooklink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.facebooklink.ForeColor = System.Drawing.Color.Black
        Me.facebooklink.Location = New System.Drawing.Point(182, 296)
        Me.facebooklink.Name = "facebooklink"
        Me.facebooklink.Size = New System.Drawing.Size(37, 37)
        Me.facebooklink.TabIndex = 82
        Me.facebooklink.UseVisualStyleBackColor = False
        '
        'Twitterlink
        '
        Me.Twitterlink.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Twitterlink.BackgroundImage = My.Resources.Resources.twitter
        Me.Twitterlink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Twitterlink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Twitterlink.ForeColor = System.Drawing.Color.Black
        Me.Twitterlink.Location = New System.Drawing.Point(103, 296)
        Me.Twitterlink.Name = "Twitterlink"
        Me.Twitterlink.Size = New System.Drawing.Size(37, 37)
        Me.Twitterlink.TabIndex = 81
        Me.Twitterlink.UseVisualStyleBackColor = False
        '
        'Affiliate_textbox
        '
        Me.Affiliate_textbox.BackColor = System.Drawing.SystemColors.InfoText
        Me.Affiliate_textbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Affiliate_textbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Affiliate_textbox.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Affiliate_textbox.Location = New System.Drawing.Point(6, 194)
        Me.Affiliate_textbox.Multiline = True
        Me.Affiliate_textbox.Name = "Affiliate_textbox"
        Me.Affiliate_textbox.ReadOnly = True
        Me.Affiliate_textbox.Size = New System.Drawing.Size(226, 66)
        Me.Affiliate_textbox.TabIndex = 79
        '
        'Numberofdayslabel
        '
        Me.Numberofdayslabel.AutoSize = True
        Me.Numberofdayslabel.BackColor = System.Drawing.Color.Transparent
        Me.Numberofdayslabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numberofdayslabel.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Numberofdayslabel.Location = New System.Drawing.Point(6, 119)
        Me.Numberofdayslabel.Name = "Numberofdayslabel"
        Me.Numberofdayslabel.Size = New System.Drawing.Size(147, 16)
        Me.Numberofdayslabel.TabIndex = 77
        Me.Numberofdayslabel.Text = "Number of days to use :"
        '
        'Convert_btn
        '
        Me.Convert_btn.AutoSize = True
        Me.Convert_btn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Convert_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Convert_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Convert_btn.Location = New System.Drawing.Point(81, 144)
        Me.Convert_btn.Name = "Convert_btn"
        Me.Convert_btn.Size = New System.Drawing.Size(85, 22)
        Me.Convert_btn.TabIndex = 75
        Me.Convert_btn.Text = "Use days"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.NumericUpDown1.Location = New System.Drawing.Point(182, 119)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(43, 18)
        Me.NumericUpDown1.TabIndex = 74
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'affiliate_points2
        '
        Me.affiliate_points2.AutoSize = True
        Me.affiliate_points2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affiliate_points2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.affiliate_points2.Location = New System.Drawing.Point(41, 93)
        Me.affiliate_points2.Name = "affiliate_points2"
        Me.affiliate_points2.Size = New System.Drawing.Size(40, 16)
        Me.affiliate_points2.TabIndex = 72
        Me.affiliate_points2.Text = "days:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label32.Location = New System.Drawing.Point(6, 93)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 16)
        Me.Label32.TabIndex = 71
        Me.Label32.Text = "Trial:"
        '
        'Affiliate_code_textbox
        '
        Me.Affiliate_code_textbox.BackColor = System.Drawing.SystemColors.InfoText
        Me.Affiliate_code_textbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Affiliate_code_textbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Affiliate_code_textbox.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Affiliate_code_textbox.Location = New System.Drawing.Point(101, 65)
        Me.Affiliate_code_textbox.Multiline = True
        Me.Affiliate_code_textbox.Name = "Affiliate_code_textbox"
        Me.Affiliate_code_textbox.ReadOnly = True
        Me.Affiliate_code_textbox.Size = New System.Drawing.Size(106, 19)
        Me.Affiliate_code_textbox.TabIndex = 63
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label31.Location = New System.Drawing.Point(6, 65)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(94, 16)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "Referral Code:"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.logotipo
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(3, 22)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(47, 40)
        Me.Button4.TabIndex = 8
        Me.Button4.UseVisualStyleBackColor = False
        '
        'howitworks_btn
        '
        Me.howitworks_btn.AutoSize = True
        Me.howitworks_btn.BackColor = System.Drawing.Color.Transparent
        Me.howitworks_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.howitworks_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.howitworks_btn.Location = New System.Drawing.Point(47, 34)
        Me.howitworks_btn.Name = "howitworks_btn"
        Me.howitworks_btn.Size = New System.Drawing.Size(206, 16)
        Me.howitworks_btn.TabIndex = 84
        Me.howitworks_btn.Text = "How to receive extra days >>"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Checkourguidebtn)
        Me.GroupBox1.Controls.Add(Me.buylifetimepremium)
        Me.GroupBox1.Controls.Add(Me.buypremiumpoints)
        Me.GroupBox1.Controls.Add(Me.RichTextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.GroupBox1.Location = New System.Drawing.Point(277, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(404, 557)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "How does it works:"
        '
        'Checkourguidebtn
        '
        Me.Checkourguidebtn.AutoSize = True
        Me.Checkourguidebtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Checkourguidebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Checkourguidebtn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Checkourguidebtn.Location = New System.Drawing.Point(119, 483)
        Me.Checkourguidebtn.Name = "Checkourguidebtn"
        Me.Checkourguidebtn.Size = New System.Drawing.Size(148, 22)
        Me.Checkourguidebtn.TabIndex = 87
        Me.Checkourguidebtn.Text = "Check Our Guide"
        '
        'buylifetimepremium
        '
        Me.buylifetimepremium.AutoSize = True
        Me.buylifetimepremium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.buylifetimepremium.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buylifetimepremium.ForeColor = System.Drawing.Color.DarkKhaki
        Me.buylifetimepremium.Location = New System.Drawing.Point(204, 517)
        Me.buylifetimepremium.Name = "buylifetimepremium"
        Me.buylifetimepremium.Size = New System.Drawing.Size(178, 22)
        Me.buylifetimepremium.TabIndex = 86
        Me.buylifetimepremium.Text = "Get lifetime Premium"
        '
        'buypremiumpoints
        '
        Me.buypremiumpoints.AutoSize = True
        Me.buypremiumpoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.buypremiumpoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buypremiumpoints.ForeColor = System.Drawing.Color.DarkKhaki
        Me.buypremiumpoints.Location = New System.Drawing.Point(25, 517)
        Me.buypremiumpoints.Name = "buypremiumpoints"
        Me.buypremiumpoints.Size = New System.Drawing.Size(156, 22)
        Me.buypremiumpoints.TabIndex = 85
        Me.buypremiumpoints.Text = "Get premium days"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 16)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(392, 535)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'Referrals_program
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(267, 560)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Referrals_program"
        Me.Text = "Affiliate_program"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents affiliate_points2 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Affiliate_code_textbox As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents close_btn As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Convert_btn As Label
    Friend WithEvents Numberofdayslabel As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Affiliate_textbox As TextBox
    Friend WithEvents instagramlink As Button
    Friend WithEvents facebooklink As Button
    Friend WithEvents Twitterlink As Button
    Friend WithEvents howitworks_btn As Label
    Friend WithEvents buypremiumpoints As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Examples As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents buylifetimepremium As Label
    Friend WithEvents shareemail_btn As Label
    Friend WithEvents referralcode_label As Label
    Friend WithEvents Checkourguidebtn As Label
End Class
