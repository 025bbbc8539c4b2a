<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowTrialPopup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShowTrialPopup))
        Me.btnYes = New System.Windows.Forms.Label()
        Me.btnNo = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.RichTextBox()
        Me.Close_btn = New System.Windows.Forms.Label()
        Me.Loadingbox = New System.Windows.Forms.PictureBox()
        CType(Me.Loadingbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnYes
        '
        Me.btnYes.AutoSize = True
        Me.btnYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes.ForeColor = System.Drawing.Color.DarkKhaki
        Me.btnYes.Location = New System.Drawing.Point(176, 251)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(45, 24)
        Me.btnYes.TabIndex = 45
        Me.btnYes.Text = "Yes"
        '
        'btnNo
        '
        Me.btnNo.AutoSize = True
        Me.btnNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.ForeColor = System.Drawing.Color.DarkKhaki
        Me.btnNo.Location = New System.Drawing.Point(394, 251)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(96, 24)
        Me.btnNo.TabIndex = 46
        Me.btnNo.Text = "Not Now!"
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMessage.ForeColor = System.Drawing.Color.DarkKhaki
        Me.txtMessage.Location = New System.Drawing.Point(137, 26)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(454, 222)
        Me.txtMessage.TabIndex = 48
        Me.txtMessage.Text = ""
        '
        'Close_btn
        '
        Me.Close_btn.AutoSize = True
        Me.Close_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Close_btn.Location = New System.Drawing.Point(579, 5)
        Me.Close_btn.Name = "Close_btn"
        Me.Close_btn.Size = New System.Drawing.Size(24, 24)
        Me.Close_btn.TabIndex = 49
        Me.Close_btn.Text = "X"
        '
        'Loadingbox
        '
        Me.Loadingbox.BackColor = System.Drawing.Color.Transparent
        Me.Loadingbox.BackgroundImage = My.Resources.Resources.logotipo
        Me.Loadingbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Loadingbox.Image = My.Resources.Resources.logotipo
        Me.Loadingbox.Location = New System.Drawing.Point(19, 26)
        Me.Loadingbox.Name = "Loadingbox"
        Me.Loadingbox.Size = New System.Drawing.Size(112, 113)
        Me.Loadingbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Loadingbox.TabIndex = 44
        Me.Loadingbox.TabStop = False
        '
        'ShowTrialPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(610, 293)
        Me.Controls.Add(Me.Close_btn)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.btnYes)
        Me.Controls.Add(Me.Loadingbox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ShowTrialPopup"
        Me.Text = "ShowTrialPopup"
        CType(Me.Loadingbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Loadingbox As PictureBox
    Friend WithEvents btnYes As Label
    Friend WithEvents btnNo As Label
    Friend WithEvents txtMessage As RichTextBox
    Friend WithEvents Close_btn As Label
End Class
