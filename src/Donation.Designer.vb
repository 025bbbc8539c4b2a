<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Donation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Donation))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Go_Premium = New System.Windows.Forms.Label()
        Me.cls_parcial_btn = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RichTextBox1.ForeColor = System.Drawing.Color.DarkKhaki
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 9)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(673, 595)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Go_Premium
        '
        Me.Go_Premium.AutoSize = True
        Me.Go_Premium.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Go_Premium.ForeColor = System.Drawing.Color.Gold
        Me.Go_Premium.Location = New System.Drawing.Point(215, 569)
        Me.Go_Premium.Name = "Go_Premium"
        Me.Go_Premium.Size = New System.Drawing.Size(276, 25)
        Me.Go_Premium.TabIndex = 3
        Me.Go_Premium.Text = "Click here to go Premium"
        '
        'cls_parcial_btn
        '
        Me.cls_parcial_btn.AutoSize = True
        Me.cls_parcial_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cls_parcial_btn.ForeColor = System.Drawing.Color.DarkKhaki
        Me.cls_parcial_btn.Location = New System.Drawing.Point(1098, 1)
        Me.cls_parcial_btn.Name = "cls_parcial_btn"
        Me.cls_parcial_btn.Size = New System.Drawing.Size(21, 20)
        Me.cls_parcial_btn.TabIndex = 5
        Me.cls_parcial_btn.Text = "X"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.RichTextBox2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.RichTextBox2.Location = New System.Drawing.Point(679, 401)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(444, 203)
        Me.RichTextBox2.TabIndex = 6
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.lanvevio
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.lanvevio
        Me.PictureBox1.Location = New System.Drawing.Point(679, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(423, 374)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Donation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1126, 608)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.cls_parcial_btn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Go_Premium)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Donation"
        Me.Text = "Donation"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Go_Premium As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents cls_parcial_btn As Label
    Friend WithEvents RichTextBox2 As RichTextBox
End Class
