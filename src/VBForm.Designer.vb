<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VBForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblVal1 = New System.Windows.Forms.Label()
        Me.lblVal2 = New System.Windows.Forms.Label()
        Me.txtVal2 = New System.Windows.Forms.TextBox()
        Me.txtVal1 = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnSub = New System.Windows.Forms.Button()
        Me.lblEqual = New System.Windows.Forms.Label()
        Me.txtAnswer = New System.Windows.Forms.TextBox()
        Me.btnMul = New System.Windows.Forms.Button()
        Me.btnDiv = New System.Windows.Forms.Button()
        Me.lblUserInfo = New System.Windows.Forms.Label()
        Me.lblGrade = New System.Windows.Forms.Label()
        Me.txtGrade = New System.Windows.Forms.TextBox()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.txtSection = New System.Windows.Forms.TextBox()
        Me.lblBasicCalculator = New System.Windows.Forms.Label()
        Me.lblPasswordGen = New System.Windows.Forms.Label()
        Me.btnGenerate = New System.Windows.Forms.Button()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lklCopyright = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(9, 31)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(46, 28)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(225, 20)
        Me.txtName.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(12, 80)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(259, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(206, 278)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(67, 23)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Exi&t"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblVal1
        '
        Me.lblVal1.AutoSize = True
        Me.lblVal1.Location = New System.Drawing.Point(12, 141)
        Me.lblVal1.Name = "lblVal1"
        Me.lblVal1.Size = New System.Drawing.Size(46, 13)
        Me.lblVal1.TabIndex = 6
        Me.lblVal1.Text = "Value 1:"
        '
        'lblVal2
        '
        Me.lblVal2.AutoSize = True
        Me.lblVal2.Location = New System.Drawing.Point(146, 141)
        Me.lblVal2.Name = "lblVal2"
        Me.lblVal2.Size = New System.Drawing.Size(46, 13)
        Me.lblVal2.TabIndex = 7
        Me.lblVal2.Text = "Value 2:"
        '
        'txtVal2
        '
        Me.txtVal2.Location = New System.Drawing.Point(195, 138)
        Me.txtVal2.Name = "txtVal2"
        Me.txtVal2.Size = New System.Drawing.Size(76, 20)
        Me.txtVal2.TabIndex = 8
        '
        'txtVal1
        '
        Me.txtVal1.Location = New System.Drawing.Point(64, 138)
        Me.txtVal1.Name = "txtVal1"
        Me.txtVal1.Size = New System.Drawing.Size(76, 20)
        Me.txtVal1.TabIndex = 9
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(17, 161)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(25, 23)
        Me.btnAdd.TabIndex = 10
        Me.btnAdd.Text = "&+"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSub
        '
        Me.btnSub.Location = New System.Drawing.Point(48, 161)
        Me.btnSub.Name = "btnSub"
        Me.btnSub.Size = New System.Drawing.Size(25, 23)
        Me.btnSub.TabIndex = 11
        Me.btnSub.Text = "&-"
        Me.btnSub.UseVisualStyleBackColor = True
        '
        'lblEqual
        '
        Me.lblEqual.AutoSize = True
        Me.lblEqual.Location = New System.Drawing.Point(141, 166)
        Me.lblEqual.Name = "lblEqual"
        Me.lblEqual.Size = New System.Drawing.Size(13, 13)
        Me.lblEqual.TabIndex = 14
        Me.lblEqual.Text = "="
        '
        'txtAnswer
        '
        Me.txtAnswer.Location = New System.Drawing.Point(160, 164)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(113, 20)
        Me.txtAnswer.TabIndex = 15
        '
        'btnMul
        '
        Me.btnMul.Location = New System.Drawing.Point(79, 161)
        Me.btnMul.Name = "btnMul"
        Me.btnMul.Size = New System.Drawing.Size(25, 23)
        Me.btnMul.TabIndex = 16
        Me.btnMul.Text = "&x"
        Me.btnMul.UseVisualStyleBackColor = True
        '
        'btnDiv
        '
        Me.btnDiv.Location = New System.Drawing.Point(110, 161)
        Me.btnDiv.Name = "btnDiv"
        Me.btnDiv.Size = New System.Drawing.Size(25, 23)
        Me.btnDiv.TabIndex = 17
        Me.btnDiv.Text = "&/"
        Me.btnDiv.UseVisualStyleBackColor = True
        '
        'lblUserInfo
        '
        Me.lblUserInfo.AutoSize = True
        Me.lblUserInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblUserInfo.Location = New System.Drawing.Point(55, 5)
        Me.lblUserInfo.Name = "lblUserInfo"
        Me.lblUserInfo.Size = New System.Drawing.Size(170, 20)
        Me.lblUserInfo.TabIndex = 18
        Me.lblUserInfo.Text = "USER INFORMATION"
        '
        'lblGrade
        '
        Me.lblGrade.AutoSize = True
        Me.lblGrade.Location = New System.Drawing.Point(9, 57)
        Me.lblGrade.Name = "lblGrade"
        Me.lblGrade.Size = New System.Drawing.Size(39, 13)
        Me.lblGrade.TabIndex = 19
        Me.lblGrade.Text = "Grade:"
        '
        'txtGrade
        '
        Me.txtGrade.Location = New System.Drawing.Point(46, 54)
        Me.txtGrade.Name = "txtGrade"
        Me.txtGrade.Size = New System.Drawing.Size(25, 20)
        Me.txtGrade.TabIndex = 20
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.Location = New System.Drawing.Point(75, 57)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(46, 13)
        Me.lblSection.TabIndex = 21
        Me.lblSection.Text = "Section:"
        '
        'txtSection
        '
        Me.txtSection.Location = New System.Drawing.Point(118, 54)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(153, 20)
        Me.txtSection.TabIndex = 22
        '
        'lblBasicCalculator
        '
        Me.lblBasicCalculator.AutoSize = True
        Me.lblBasicCalculator.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblBasicCalculator.Location = New System.Drawing.Point(55, 115)
        Me.lblBasicCalculator.Name = "lblBasicCalculator"
        Me.lblBasicCalculator.Size = New System.Drawing.Size(169, 20)
        Me.lblBasicCalculator.TabIndex = 23
        Me.lblBasicCalculator.Text = "BASIC CALCULATOR"
        '
        'lblPasswordGen
        '
        Me.lblPasswordGen.AutoSize = True
        Me.lblPasswordGen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblPasswordGen.Location = New System.Drawing.Point(35, 200)
        Me.lblPasswordGen.Name = "lblPasswordGen"
        Me.lblPasswordGen.Size = New System.Drawing.Size(209, 20)
        Me.lblPasswordGen.TabIndex = 24
        Me.lblPasswordGen.Text = "PASSWORD GENERATOR"
        '
        'btnGenerate
        '
        Me.btnGenerate.Location = New System.Drawing.Point(12, 223)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(75, 23)
        Me.btnGenerate.TabIndex = 25
        Me.btnGenerate.Text = "Generate!"
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(91, 225)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(180, 20)
        Me.txtPassword.TabIndex = 26
        '
        'lklCopyright
        '
        Me.lklCopyright.AutoSize = True
        Me.lklCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lklCopyright.Location = New System.Drawing.Point(14, 281)
        Me.lklCopyright.Name = "lklCopyright"
        Me.lklCopyright.Size = New System.Drawing.Size(174, 17)
        Me.lklCopyright.TabIndex = 27
        Me.lklCopyright.TabStop = True
        Me.lklCopyright.Text = "© Jordan Vale; Sept 2020"
        '
        'VBForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 311)
        Me.Controls.Add(Me.lklCopyright)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.lblPasswordGen)
        Me.Controls.Add(Me.lblBasicCalculator)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.txtGrade)
        Me.Controls.Add(Me.lblGrade)
        Me.Controls.Add(Me.lblUserInfo)
        Me.Controls.Add(Me.btnDiv)
        Me.Controls.Add(Me.btnMul)
        Me.Controls.Add(Me.txtAnswer)
        Me.Controls.Add(Me.lblEqual)
        Me.Controls.Add(Me.btnSub)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtVal1)
        Me.Controls.Add(Me.txtVal2)
        Me.Controls.Add(Me.lblVal2)
        Me.Controls.Add(Me.lblVal1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Name = "VBForm"
        Me.Text = "VBForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblName As Label
    Friend WithEvents txtName As TextBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents lblVal1 As Label
    Friend WithEvents lblVal2 As Label
    Friend WithEvents txtVal2 As TextBox
    Friend WithEvents txtVal1 As TextBox
    Friend WithEvents btnAdd As Button
    Friend WithEvents btnSub As Button
    Friend WithEvents lblEqual As Label
    Friend WithEvents txtAnswer As TextBox
    Friend WithEvents btnMul As Button
    Friend WithEvents btnDiv As Button
    Friend WithEvents lblUserInfo As Label
    Friend WithEvents lblGrade As Label
    Friend WithEvents txtGrade As TextBox
    Friend WithEvents lblSection As Label
    Friend WithEvents txtSection As TextBox
    Friend WithEvents lblBasicCalculator As Label
    Friend WithEvents lblPasswordGen As Label
    Friend WithEvents btnGenerate As Button
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents lklCopyright As LinkLabel
End Class
