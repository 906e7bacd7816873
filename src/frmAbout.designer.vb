<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.btnDonate = New System.Windows.Forms.Button
        Me.lbAboutPRITALOR = New System.Windows.Forms.Label
        Me.lbAboutProductVersion = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lbLink = New System.Windows.Forms.LinkLabel
        Me.lbAboutProductName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDonate
        '
        Me.btnDonate.Location = New System.Drawing.Point(245, 145)
        Me.btnDonate.Name = "btnDonate"
        Me.btnDonate.Size = New System.Drawing.Size(75, 23)
        Me.btnDonate.TabIndex = 15
        Me.btnDonate.Text = "Donate"
        Me.btnDonate.UseVisualStyleBackColor = True
        '
        'lbAboutPRITALOR
        '
        Me.lbAboutPRITALOR.AutoSize = True
        Me.lbAboutPRITALOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbAboutPRITALOR.Location = New System.Drawing.Point(13, 76)
        Me.lbAboutPRITALOR.Name = "lbAboutPRITALOR"
        Me.lbAboutPRITALOR.Size = New System.Drawing.Size(80, 16)
        Me.lbAboutPRITALOR.TabIndex = 12
        Me.lbAboutPRITALOR.Text = "lbAboutPRITALOR"
        '
        'lbAboutProductVersion
        '
        Me.lbAboutProductVersion.AutoSize = True
        Me.lbAboutProductVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbAboutProductVersion.Location = New System.Drawing.Point(13, 51)
        Me.lbAboutProductVersion.Name = "lbAboutProductVersion"
        Me.lbAboutProductVersion.Size = New System.Drawing.Size(146, 16)
        Me.lbAboutProductVersion.TabIndex = 11
        Me.lbAboutProductVersion.Text = "lbAboutProductVersion"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(326, 145)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 10
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'lbLink
        '
        Me.lbLink.AutoSize = True
        Me.lbLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbLink.Location = New System.Drawing.Point(13, 148)
        Me.lbLink.Name = "lbLink"
        Me.lbLink.Size = New System.Drawing.Size(36, 15)
        Me.lbLink.TabIndex = 9
        Me.lbLink.TabStop = True
        Me.lbLink.Text = "lblink"
        '
        'lbAboutProductName
        '
        Me.lbAboutProductName.AutoSize = True
        Me.lbAboutProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbAboutProductName.Location = New System.Drawing.Point(13, 21)
        Me.lbAboutProductName.Name = "lbAboutProductName"
        Me.lbAboutProductName.Size = New System.Drawing.Size(155, 16)
        Me.lbAboutProductName.TabIndex = 8
        Me.lbAboutProductName.Text = "lbAboutProductName"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(288, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 105)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDonate)
        Me.Controls.Add(Me.lbAboutPRITALOR)
        Me.Controls.Add(Me.lbAboutProductVersion)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lbLink)
        Me.Controls.Add(Me.lbAboutProductName)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About PRITALOR Password Generator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDonate As System.Windows.Forms.Button
    Friend WithEvents lbAboutPRITALOR As System.Windows.Forms.Label
    Friend WithEvents lbAboutProductVersion As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lbLink As System.Windows.Forms.LinkLabel
    Friend WithEvents lbAboutProductName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
