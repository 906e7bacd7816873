<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExport))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtFileLocation = New System.Windows.Forms.TextBox
        Me.btnBrowseFile = New System.Windows.Forms.Button
        Me.txtSeparator = New System.Windows.Forms.TextBox
        Me.chkHexadecimal = New System.Windows.Forms.CheckBox
        Me.chkPhonetic = New System.Windows.Forms.CheckBox
        Me.chkPassword = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnExport = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtFileLocation)
        Me.GroupBox1.Controls.Add(Me.btnBrowseFile)
        Me.GroupBox1.Controls.Add(Me.txtSeparator)
        Me.GroupBox1.Controls.Add(Me.chkHexadecimal)
        Me.GroupBox1.Controls.Add(Me.chkPhonetic)
        Me.GroupBox1.Controls.Add(Me.chkPassword)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(423, 118)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Export Options"
        '
        'txtFileLocation
        '
        Me.txtFileLocation.Location = New System.Drawing.Point(118, 83)
        Me.txtFileLocation.Name = "txtFileLocation"
        Me.txtFileLocation.Size = New System.Drawing.Size(218, 20)
        Me.txtFileLocation.TabIndex = 6
        Me.txtFileLocation.Text = "c:\output.txt"
        '
        'btnBrowseFile
        '
        Me.btnBrowseFile.Location = New System.Drawing.Point(342, 78)
        Me.btnBrowseFile.Name = "btnBrowseFile"
        Me.btnBrowseFile.Size = New System.Drawing.Size(75, 28)
        Me.btnBrowseFile.TabIndex = 5
        Me.btnBrowseFile.Text = "Browse..."
        Me.btnBrowseFile.UseVisualStyleBackColor = True
        '
        'txtSeparator
        '
        Me.txtSeparator.Location = New System.Drawing.Point(291, 40)
        Me.txtSeparator.Name = "txtSeparator"
        Me.txtSeparator.Size = New System.Drawing.Size(52, 20)
        Me.txtSeparator.TabIndex = 3
        '
        'chkHexadecimal
        '
        Me.chkHexadecimal.AutoSize = True
        Me.chkHexadecimal.Location = New System.Drawing.Point(6, 89)
        Me.chkHexadecimal.Name = "chkHexadecimal"
        Me.chkHexadecimal.Size = New System.Drawing.Size(87, 17)
        Me.chkHexadecimal.TabIndex = 2
        Me.chkHexadecimal.Text = "Hexadecimal"
        Me.chkHexadecimal.UseVisualStyleBackColor = True
        '
        'chkPhonetic
        '
        Me.chkPhonetic.AutoSize = True
        Me.chkPhonetic.Location = New System.Drawing.Point(6, 66)
        Me.chkPhonetic.Name = "chkPhonetic"
        Me.chkPhonetic.Size = New System.Drawing.Size(68, 17)
        Me.chkPhonetic.TabIndex = 1
        Me.chkPhonetic.Text = "Phonetic"
        Me.chkPhonetic.UseVisualStyleBackColor = True
        '
        'chkPassword
        '
        Me.chkPassword.AutoSize = True
        Me.chkPassword.Checked = True
        Me.chkPassword.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPassword.Enabled = False
        Me.chkPassword.Location = New System.Drawing.Point(6, 43)
        Me.chkPassword.Name = "chkPassword"
        Me.chkPassword.Size = New System.Drawing.Size(72, 17)
        Me.chkPassword.TabIndex = 0
        Me.chkPassword.Text = "Password"
        Me.chkPassword.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(121, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Separator (leave blank for space)"
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(338, 152)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(97, 28)
        Me.btnExport.TabIndex = 5
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(18, 152)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 28)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 192)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Password List"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHexadecimal As System.Windows.Forms.CheckBox
    Friend WithEvents chkPhonetic As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassword As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSeparator As System.Windows.Forms.TextBox
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseFile As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
