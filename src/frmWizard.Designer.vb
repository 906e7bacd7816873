<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWizard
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
        Me.lbStep1 = New System.Windows.Forms.Label()
        Me.lbStep2 = New System.Windows.Forms.Label()
        Me.lbStep3 = New System.Windows.Forms.Label()
        Me.lbStep4 = New System.Windows.Forms.Label()
        Me.panelStep1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAllChars = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkPasS = New System.Windows.Forms.CheckBox()
        Me.chkPasN = New System.Windows.Forms.CheckBox()
        Me.chkPasU = New System.Windows.Forms.CheckBox()
        Me.chkPasL = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.panelStep2 = New System.Windows.Forms.Panel()
        Me.chkHexadecimal = New System.Windows.Forms.CheckBox()
        Me.chkPhonetic = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.panelStep3 = New System.Windows.Forms.Panel()
        Me.cmbPasLength = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.panelStep4 = New System.Windows.Forms.Panel()
        Me.txtPasQ = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.panelStep1.SuspendLayout()
        Me.panelStep2.SuspendLayout()
        Me.panelStep3.SuspendLayout()
        Me.panelStep4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbStep1
        '
        Me.lbStep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbStep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStep1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbStep1.Location = New System.Drawing.Point(12, 9)
        Me.lbStep1.Name = "lbStep1"
        Me.lbStep1.Size = New System.Drawing.Size(137, 27)
        Me.lbStep1.TabIndex = 0
        Me.lbStep1.Text = "Step 1"
        Me.lbStep1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStep2
        '
        Me.lbStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbStep2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStep2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbStep2.Location = New System.Drawing.Point(175, 9)
        Me.lbStep2.Name = "lbStep2"
        Me.lbStep2.Size = New System.Drawing.Size(137, 27)
        Me.lbStep2.TabIndex = 1
        Me.lbStep2.Text = "Step 2"
        Me.lbStep2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStep3
        '
        Me.lbStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbStep3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStep3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbStep3.Location = New System.Drawing.Point(339, 9)
        Me.lbStep3.Name = "lbStep3"
        Me.lbStep3.Size = New System.Drawing.Size(137, 27)
        Me.lbStep3.TabIndex = 2
        Me.lbStep3.Text = "Step 3"
        Me.lbStep3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStep4
        '
        Me.lbStep4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbStep4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStep4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbStep4.Location = New System.Drawing.Point(505, 9)
        Me.lbStep4.Name = "lbStep4"
        Me.lbStep4.Size = New System.Drawing.Size(137, 27)
        Me.lbStep4.TabIndex = 3
        Me.lbStep4.Text = "Step 4"
        Me.lbStep4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panelStep1
        '
        Me.panelStep1.Controls.Add(Me.Label9)
        Me.panelStep1.Controls.Add(Me.txtAllChars)
        Me.panelStep1.Controls.Add(Me.Label8)
        Me.panelStep1.Controls.Add(Me.Label6)
        Me.panelStep1.Controls.Add(Me.chkPasS)
        Me.panelStep1.Controls.Add(Me.chkPasN)
        Me.panelStep1.Controls.Add(Me.chkPasU)
        Me.panelStep1.Controls.Add(Me.chkPasL)
        Me.panelStep1.Location = New System.Drawing.Point(120, 395)
        Me.panelStep1.Name = "panelStep1"
        Me.panelStep1.Size = New System.Drawing.Size(579, 236)
        Me.panelStep1.TabIndex = 5
        Me.panelStep1.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(47, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(250, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "You can delete or add any character in this textbox."
        '
        'txtAllChars
        '
        Me.txtAllChars.Location = New System.Drawing.Point(30, 187)
        Me.txtAllChars.Name = "txtAllChars"
        Me.txtAllChars.Size = New System.Drawing.Size(536, 20)
        Me.txtAllChars.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(27, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(280, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "so my passwords will contain the following set:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(27, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(253, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "I want to use the following characters sets:"
        '
        'chkPasS
        '
        Me.chkPasS.AutoSize = True
        Me.chkPasS.Location = New System.Drawing.Point(30, 125)
        Me.chkPasS.Name = "chkPasS"
        Me.chkPasS.Size = New System.Drawing.Size(129, 17)
        Me.chkPasS.TabIndex = 19
        Me.chkPasS.Text = "Special (@, #, %, $...)"
        Me.chkPasS.UseVisualStyleBackColor = True
        '
        'chkPasN
        '
        Me.chkPasN.AutoSize = True
        Me.chkPasN.Location = New System.Drawing.Point(30, 102)
        Me.chkPasN.Name = "chkPasN"
        Me.chkPasN.Size = New System.Drawing.Size(128, 17)
        Me.chkPasN.TabIndex = 18
        Me.chkPasN.Text = "Numbers (0,1,2,3,4...)"
        Me.chkPasN.UseVisualStyleBackColor = True
        '
        'chkPasU
        '
        Me.chkPasU.AutoSize = True
        Me.chkPasU.Location = New System.Drawing.Point(30, 79)
        Me.chkPasU.Name = "chkPasU"
        Me.chkPasU.Size = New System.Drawing.Size(151, 17)
        Me.chkPasU.TabIndex = 17
        Me.chkPasU.Text = "Alphabet (U) (A,B,C,D,E...)"
        Me.chkPasU.UseVisualStyleBackColor = True
        '
        'chkPasL
        '
        Me.chkPasL.AutoSize = True
        Me.chkPasL.Location = New System.Drawing.Point(30, 56)
        Me.chkPasL.Name = "chkPasL"
        Me.chkPasL.Size = New System.Drawing.Size(143, 17)
        Me.chkPasL.TabIndex = 16
        Me.chkPasL.Text = "Alphabet (L) (a,b,c,d,e...)"
        Me.chkPasL.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(633, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "This wizard will guide you through the steps of generating advanced passwords, se" & _
            "rial numbers and more."
        '
        'panelStep2
        '
        Me.panelStep2.Controls.Add(Me.chkHexadecimal)
        Me.panelStep2.Controls.Add(Me.chkPhonetic)
        Me.panelStep2.Controls.Add(Me.Label12)
        Me.panelStep2.Location = New System.Drawing.Point(420, 272)
        Me.panelStep2.Name = "panelStep2"
        Me.panelStep2.Size = New System.Drawing.Size(473, 94)
        Me.panelStep2.TabIndex = 7
        Me.panelStep2.Visible = False
        '
        'chkHexadecimal
        '
        Me.chkHexadecimal.AutoSize = True
        Me.chkHexadecimal.Location = New System.Drawing.Point(30, 68)
        Me.chkHexadecimal.Name = "chkHexadecimal"
        Me.chkHexadecimal.Size = New System.Drawing.Size(87, 17)
        Me.chkHexadecimal.TabIndex = 37
        Me.chkHexadecimal.Text = "Hexadecimal"
        Me.chkHexadecimal.UseVisualStyleBackColor = True
        '
        'chkPhonetic
        '
        Me.chkPhonetic.AutoSize = True
        Me.chkPhonetic.Location = New System.Drawing.Point(30, 45)
        Me.chkPhonetic.Name = "chkPhonetic"
        Me.chkPhonetic.Size = New System.Drawing.Size(68, 17)
        Me.chkPhonetic.TabIndex = 36
        Me.chkPhonetic.Text = "Phonetic"
        Me.chkPhonetic.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(27, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(334, 16)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "I also want to create Phonetic and Hexadecimal strings."
        '
        'panelStep3
        '
        Me.panelStep3.Controls.Add(Me.cmbPasLength)
        Me.panelStep3.Controls.Add(Me.Label13)
        Me.panelStep3.Location = New System.Drawing.Point(420, 171)
        Me.panelStep3.Name = "panelStep3"
        Me.panelStep3.Size = New System.Drawing.Size(373, 53)
        Me.panelStep3.TabIndex = 8
        Me.panelStep3.Visible = False
        '
        'cmbPasLength
        '
        Me.cmbPasLength.FormattingEnabled = True
        Me.cmbPasLength.Items.AddRange(New Object() {"4", "6", "8", "10", "12", "16", "22", "64"})
        Me.cmbPasLength.Location = New System.Drawing.Point(247, 12)
        Me.cmbPasLength.Name = "cmbPasLength"
        Me.cmbPasLength.Size = New System.Drawing.Size(62, 21)
        Me.cmbPasLength.TabIndex = 25
        Me.cmbPasLength.Text = "4"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(224, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "I want the lenght of a password to be:"
        '
        'panelStep4
        '
        Me.panelStep4.Controls.Add(Me.txtPasQ)
        Me.panelStep4.Controls.Add(Me.Label14)
        Me.panelStep4.Location = New System.Drawing.Point(420, 77)
        Me.panelStep4.Name = "panelStep4"
        Me.panelStep4.Size = New System.Drawing.Size(373, 88)
        Me.panelStep4.TabIndex = 9
        Me.panelStep4.Visible = False
        '
        'txtPasQ
        '
        Me.txtPasQ.Location = New System.Drawing.Point(29, 39)
        Me.txtPasQ.Name = "txtPasQ"
        Me.txtPasQ.Size = New System.Drawing.Size(68, 20)
        Me.txtPasQ.TabIndex = 26
        Me.txtPasQ.Text = "20"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(27, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(322, 16)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "I want to generate the following number of passwords:"
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(12, 380)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 29
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(486, 380)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(567, 380)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 31
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'frmWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.panelStep3)
        Me.Controls.Add(Me.panelStep2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.panelStep1)
        Me.Controls.Add(Me.lbStep4)
        Me.Controls.Add(Me.lbStep3)
        Me.Controls.Add(Me.lbStep2)
        Me.Controls.Add(Me.lbStep1)
        Me.Controls.Add(Me.panelStep4)
        Me.Name = "frmWizard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRITALOR Password Generator Wizard"
        Me.panelStep1.ResumeLayout(False)
        Me.panelStep1.PerformLayout()
        Me.panelStep2.ResumeLayout(False)
        Me.panelStep2.PerformLayout()
        Me.panelStep3.ResumeLayout(False)
        Me.panelStep3.PerformLayout()
        Me.panelStep4.ResumeLayout(False)
        Me.panelStep4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbStep1 As System.Windows.Forms.Label
    Friend WithEvents lbStep2 As System.Windows.Forms.Label
    Friend WithEvents lbStep3 As System.Windows.Forms.Label
    Friend WithEvents lbStep4 As System.Windows.Forms.Label
    Friend WithEvents panelStep1 As System.Windows.Forms.Panel
    Friend WithEvents chkPasS As System.Windows.Forms.CheckBox
    Friend WithEvents chkPasN As System.Windows.Forms.CheckBox
    Friend WithEvents chkPasU As System.Windows.Forms.CheckBox
    Friend WithEvents chkPasL As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAllChars As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents panelStep2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkHexadecimal As System.Windows.Forms.CheckBox
    Friend WithEvents chkPhonetic As System.Windows.Forms.CheckBox
    Friend WithEvents panelStep3 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents panelStep4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents cmbPasLength As System.Windows.Forms.ComboBox
    Friend WithEvents txtPasQ As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
