<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.registerkeytxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.register = New System.Windows.Forms.Button()
        Me.getinfolink = New System.Windows.Forms.TextBox()
        Me.atimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Loginversion = New System.Windows.Forms.Label()
        Me.closebtn = New System.Windows.Forms.Label()
        Me.Mainwebsite_label = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Loadingbox = New System.Windows.Forms.PictureBox()
        CType(Me.Loadingbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'registerkeytxt
        '
        Me.registerkeytxt.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.registerkeytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.registerkeytxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.registerkeytxt.ForeColor = System.Drawing.Color.DarkKhaki
        Me.registerkeytxt.Location = New System.Drawing.Point(4, 19)
        Me.registerkeytxt.Multiline = True
        Me.registerkeytxt.Name = "registerkeytxt"
        Me.registerkeytxt.ReadOnly = True
        Me.registerkeytxt.Size = New System.Drawing.Size(220, 70)
        Me.registerkeytxt.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label3.Location = New System.Drawing.Point(4, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Lanvevio"
        '
        'register
        '
        Me.register.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.register.Cursor = System.Windows.Forms.Cursors.Default
        Me.register.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.register.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.register.ForeColor = System.Drawing.Color.DarkKhaki
        Me.register.Location = New System.Drawing.Point(46, 99)
        Me.register.Name = "register"
        Me.register.Size = New System.Drawing.Size(133, 23)
        Me.register.TabIndex = 20
        Me.register.Text = "Copy ID"
        Me.register.UseVisualStyleBackColor = False
        '
        'getinfolink
        '
        Me.getinfolink.Location = New System.Drawing.Point(737, 12)
        Me.getinfolink.Multiline = True
        Me.getinfolink.Name = "getinfolink"
        Me.getinfolink.ReadOnly = True
        Me.getinfolink.Size = New System.Drawing.Size(310, 106)
        Me.getinfolink.TabIndex = 22
        '
        'atimer
        '
        '
        'Timer1
        '
        '
        'Loginversion
        '
        Me.Loginversion.AutoSize = True
        Me.Loginversion.BackColor = System.Drawing.Color.Black
        Me.Loginversion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loginversion.ForeColor = System.Drawing.Color.Red
        Me.Loginversion.Location = New System.Drawing.Point(1366, 3)
        Me.Loginversion.Name = "Loginversion"
        Me.Loginversion.Size = New System.Drawing.Size(45, 13)
        Me.Loginversion.TabIndex = 24
        Me.Loginversion.Text = "Label1"
        '
        'closebtn
        '
        Me.closebtn.AutoSize = True
        Me.closebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.closebtn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.closebtn.Location = New System.Drawing.Point(209, 3)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(15, 13)
        Me.closebtn.TabIndex = 39
        Me.closebtn.Text = "X"
        '
        'Mainwebsite_label
        '
        Me.Mainwebsite_label.AutoSize = True
        Me.Mainwebsite_label.BackColor = System.Drawing.Color.Black
        Me.Mainwebsite_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mainwebsite_label.ForeColor = System.Drawing.Color.Red
        Me.Mainwebsite_label.Location = New System.Drawing.Point(599, 3)
        Me.Mainwebsite_label.Name = "Mainwebsite_label"
        Me.Mainwebsite_label.Size = New System.Drawing.Size(77, 13)
        Me.Mainwebsite_label.TabIndex = 40
        Me.Mainwebsite_label.Text = "Mainwebsite"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.TextBox1.Location = New System.Drawing.Point(4, 89)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(220, 16)
        Me.TextBox1.TabIndex = 41
        Me.TextBox1.Text = "Contact: Helpdesk@support.example"
        '
        'Loadingbox
        '
        Me.Loadingbox.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Loadingbox.BackgroundImage = My.Resources.Resources.logotipo
        Me.Loadingbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Loadingbox.Image = My.Resources.Resources.logotipo
        Me.Loadingbox.Location = New System.Drawing.Point(81, 19)
        Me.Loadingbox.Name = "Loadingbox"
        Me.Loadingbox.Size = New System.Drawing.Size(63, 70)
        Me.Loadingbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Loadingbox.TabIndex = 42
        Me.Loadingbox.TabStop = False
        '
        'login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(228, 121)
        Me.Controls.Add(Me.Loadingbox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Mainwebsite_label)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.Loginversion)
        Me.Controls.Add(Me.getinfolink)
        Me.Controls.Add(Me.register)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.registerkeytxt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "login"
        Me.Text = "LanveVio"
        CType(Me.Loadingbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents registerkeytxt As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents register As Button
    Friend WithEvents getinfolink As TextBox
    Friend WithEvents atimer As Timer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Loginversion As Label
    Friend WithEvents closebtn As Label
    Friend WithEvents Mainwebsite_label As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Loadingbox As PictureBox
End Class
