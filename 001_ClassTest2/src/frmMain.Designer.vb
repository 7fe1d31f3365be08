<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFamilyName = New System.Windows.Forms.Label
        Me.txtFamilyName = New System.Windows.Forms.TextBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.txtFurigana = New System.Windows.Forms.TextBox
        Me.lblFurigana = New System.Windows.Forms.Label
        Me.txtBirthday = New System.Windows.Forms.TextBox
        Me.lblBirthday = New System.Windows.Forms.Label
        Me.txtSalary = New System.Windows.Forms.TextBox
        Me.lblIncome = New System.Windows.Forms.Label
        Me.btnSet = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnGet = New System.Windows.Forms.Button
        Me.btnQuit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblAge = New System.Windows.Forms.Label
        Me.txtBonus = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.txtPost = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDepartment = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblFamilyName
        '
        Me.lblFamilyName.AutoSize = True
        Me.lblFamilyName.Location = New System.Drawing.Point(12, 9)
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Size = New System.Drawing.Size(17, 12)
        Me.lblFamilyName.TabIndex = 0
        Me.lblFamilyName.Text = "姓"
        '
        'txtFamilyName
        '
        Me.txtFamilyName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFamilyName.Location = New System.Drawing.Point(56, 6)
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Size = New System.Drawing.Size(54, 19)
        Me.txtFamilyName.TabIndex = 0
        '
        'txtFirstName
        '
        Me.txtFirstName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFirstName.Location = New System.Drawing.Point(56, 29)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(54, 19)
        Me.txtFirstName.TabIndex = 1
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Location = New System.Drawing.Point(12, 32)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(17, 12)
        Me.lblFirstName.TabIndex = 2
        Me.lblFirstName.Text = "名"
        '
        'txtFurigana
        '
        Me.txtFurigana.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.txtFurigana.Location = New System.Drawing.Point(56, 52)
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.Size = New System.Drawing.Size(128, 19)
        Me.txtFurigana.TabIndex = 2
        '
        'lblFurigana
        '
        Me.lblFurigana.AutoSize = True
        Me.lblFurigana.Location = New System.Drawing.Point(12, 55)
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Size = New System.Drawing.Size(40, 12)
        Me.lblFurigana.TabIndex = 4
        Me.lblFurigana.Text = "フリガナ"
        '
        'txtBirthday
        '
        Me.txtBirthday.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBirthday.Location = New System.Drawing.Point(56, 121)
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.Size = New System.Drawing.Size(100, 19)
        Me.txtBirthday.TabIndex = 5
        '
        'lblBirthday
        '
        Me.lblBirthday.AutoSize = True
        Me.lblBirthday.Location = New System.Drawing.Point(12, 124)
        Me.lblBirthday.Name = "lblBirthday"
        Me.lblBirthday.Size = New System.Drawing.Size(41, 12)
        Me.lblBirthday.TabIndex = 6
        Me.lblBirthday.Text = "誕生日"
        '
        'txtSalary
        '
        Me.txtSalary.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalary.Location = New System.Drawing.Point(56, 144)
        Me.txtSalary.Name = "txtSalary"
        Me.txtSalary.Size = New System.Drawing.Size(100, 19)
        Me.txtSalary.TabIndex = 6
        '
        'lblIncome
        '
        Me.lblIncome.AutoSize = True
        Me.lblIncome.Location = New System.Drawing.Point(12, 147)
        Me.lblIncome.Name = "lblIncome"
        Me.lblIncome.Size = New System.Drawing.Size(29, 12)
        Me.lblIncome.TabIndex = 8
        Me.lblIncome.Text = "給与"
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(21, 192)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(75, 23)
        Me.btnSet.TabIndex = 8
        Me.btnSet.Text = "書き込み"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.CausesValidation = False
        Me.btnClear.Location = New System.Drawing.Point(109, 192)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "クリア"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnGet
        '
        Me.btnGet.Location = New System.Drawing.Point(197, 192)
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Size = New System.Drawing.Size(75, 23)
        Me.btnGet.TabIndex = 10
        Me.btnGet.Text = "読み込み"
        Me.btnGet.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.CausesValidation = False
        Me.btnQuit.Location = New System.Drawing.Point(197, 221)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 11
        Me.btnQuit.Text = "終了"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(184, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "年齢"
        '
        'lblAge
        '
        Me.lblAge.BackColor = System.Drawing.Color.White
        Me.lblAge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAge.Location = New System.Drawing.Point(219, 123)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(27, 17)
        Me.lblAge.TabIndex = 15
        '
        'txtBonus
        '
        Me.txtBonus.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBonus.Location = New System.Drawing.Point(56, 167)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.Size = New System.Drawing.Size(100, 19)
        Me.txtBonus.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "ボーナス"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(129, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "氏名"
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.White
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName.Location = New System.Drawing.Point(164, 21)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(92, 17)
        Me.lblName.TabIndex = 19
        '
        'txtPost
        '
        Me.txtPost.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtPost.Location = New System.Drawing.Point(56, 98)
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(54, 19)
        Me.txtPost.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "役職"
        '
        'txtDepartment
        '
        Me.txtDepartment.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDepartment.Location = New System.Drawing.Point(56, 75)
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Size = New System.Drawing.Size(54, 19)
        Me.txtDepartment.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "部課名"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtPost)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDepartment)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtBonus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAge)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnGet)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.txtSalary)
        Me.Controls.Add(Me.lblIncome)
        Me.Controls.Add(Me.txtBirthday)
        Me.Controls.Add(Me.lblBirthday)
        Me.Controls.Add(Me.txtFurigana)
        Me.Controls.Add(Me.lblFurigana)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtFamilyName)
        Me.Controls.Add(Me.lblFamilyName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "clsEmployeeクラスのテスト"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFamilyName As System.Windows.Forms.Label
    Friend WithEvents txtFamilyName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents txtFurigana As System.Windows.Forms.TextBox
    Friend WithEvents lblFurigana As System.Windows.Forms.Label
    Friend WithEvents txtBirthday As System.Windows.Forms.TextBox
    Friend WithEvents lblBirthday As System.Windows.Forms.Label
    Friend WithEvents txtSalary As System.Windows.Forms.TextBox
    Friend WithEvents lblIncome As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnGet As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAge As System.Windows.Forms.Label
    Friend WithEvents txtBonus As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtPost As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDepartment As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
