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

   'Windows フォーム デザイナで必要です。
   Private components As System.ComponentModel.IContainer

   'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
   'Windows フォーム デザイナを使用して変更できます。  
   'コード エディタを使って変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Me.lblFamilyName = New System.Windows.Forms.Label()
      Me.txtFamilyName = New System.Windows.Forms.TextBox()
      Me.txtFirstName = New System.Windows.Forms.TextBox()
      Me.lblFirstName = New System.Windows.Forms.Label()
      Me.txtFurigana = New System.Windows.Forms.TextBox()
      Me.lblFurigana = New System.Windows.Forms.Label()
      Me.txtBirthday = New System.Windows.Forms.TextBox()
      Me.lblBirthday = New System.Windows.Forms.Label()
      Me.txtIncome = New System.Windows.Forms.TextBox()
      Me.lblIncome = New System.Windows.Forms.Label()
      Me.btnSet = New System.Windows.Forms.Button()
      Me.btnClear = New System.Windows.Forms.Button()
      Me.btnGet = New System.Windows.Forms.Button()
      Me.btnQuit = New System.Windows.Forms.Button()
      Me.Label1 = New System.Windows.Forms.Label()
      Me.lblAge = New System.Windows.Forms.Label()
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
      Me.txtFamilyName.Size = New System.Drawing.Size(100, 19)
      Me.txtFamilyName.TabIndex = 1
      '
      'txtFirstName
      '
      Me.txtFirstName.ImeMode = System.Windows.Forms.ImeMode.[On]
      Me.txtFirstName.Location = New System.Drawing.Point(56, 31)
      Me.txtFirstName.Name = "txtFirstName"
      Me.txtFirstName.Size = New System.Drawing.Size(100, 19)
      Me.txtFirstName.TabIndex = 3
      '
      'lblFirstName
      '
      Me.lblFirstName.AutoSize = True
      Me.lblFirstName.Location = New System.Drawing.Point(12, 34)
      Me.lblFirstName.Name = "lblFirstName"
      Me.lblFirstName.Size = New System.Drawing.Size(17, 12)
      Me.lblFirstName.TabIndex = 2
      Me.lblFirstName.Text = "名"
      '
      'txtFurigana
      '
      Me.txtFurigana.ImeMode = System.Windows.Forms.ImeMode.Katakana
      Me.txtFurigana.Location = New System.Drawing.Point(56, 56)
      Me.txtFurigana.Name = "txtFurigana"
      Me.txtFurigana.Size = New System.Drawing.Size(100, 19)
      Me.txtFurigana.TabIndex = 5
      '
      'lblFurigana
      '
      Me.lblFurigana.AutoSize = True
      Me.lblFurigana.Location = New System.Drawing.Point(12, 59)
      Me.lblFurigana.Name = "lblFurigana"
      Me.lblFurigana.Size = New System.Drawing.Size(40, 12)
      Me.lblFurigana.TabIndex = 4
      Me.lblFurigana.Text = "フリガナ"
      '
      'txtBirthday
      '
      Me.txtBirthday.ImeMode = System.Windows.Forms.ImeMode.Off
      Me.txtBirthday.Location = New System.Drawing.Point(56, 81)
      Me.txtBirthday.Name = "txtBirthday"
      Me.txtBirthday.Size = New System.Drawing.Size(100, 19)
      Me.txtBirthday.TabIndex = 7
      '
      'lblBirthday
      '
      Me.lblBirthday.AutoSize = True
      Me.lblBirthday.Location = New System.Drawing.Point(12, 84)
      Me.lblBirthday.Name = "lblBirthday"
      Me.lblBirthday.Size = New System.Drawing.Size(41, 12)
      Me.lblBirthday.TabIndex = 6
      Me.lblBirthday.Text = "誕生日"
      '
      'txtIncome
      '
      Me.txtIncome.ImeMode = System.Windows.Forms.ImeMode.Disable
      Me.txtIncome.Location = New System.Drawing.Point(56, 106)
      Me.txtIncome.Name = "txtIncome"
      Me.txtIncome.Size = New System.Drawing.Size(100, 19)
      Me.txtIncome.TabIndex = 9
      '
      'lblIncome
      '
      Me.lblIncome.AutoSize = True
      Me.lblIncome.Location = New System.Drawing.Point(12, 109)
      Me.lblIncome.Name = "lblIncome"
      Me.lblIncome.Size = New System.Drawing.Size(29, 12)
      Me.lblIncome.TabIndex = 8
      Me.lblIncome.Text = "年収"
      '
      'btnSet
      '
      Me.btnSet.Location = New System.Drawing.Point(14, 149)
      Me.btnSet.Name = "btnSet"
      Me.btnSet.Size = New System.Drawing.Size(75, 23)
      Me.btnSet.TabIndex = 10
      Me.btnSet.Text = "書き込み"
      Me.btnSet.UseVisualStyleBackColor = True
      '
      'btnClear
      '
      Me.btnClear.CausesValidation = False
      Me.btnClear.Location = New System.Drawing.Point(102, 149)
      Me.btnClear.Name = "btnClear"
      Me.btnClear.Size = New System.Drawing.Size(75, 23)
      Me.btnClear.TabIndex = 11
      Me.btnClear.Text = "クリア"
      Me.btnClear.UseVisualStyleBackColor = True
      '
      'btnGet
      '
      Me.btnGet.Location = New System.Drawing.Point(190, 149)
      Me.btnGet.Name = "btnGet"
      Me.btnGet.Size = New System.Drawing.Size(75, 23)
      Me.btnGet.TabIndex = 12
      Me.btnGet.Text = "読み込み"
      Me.btnGet.UseVisualStyleBackColor = True
      '
      'btnQuit
      '
      Me.btnQuit.CausesValidation = False
      Me.btnQuit.Location = New System.Drawing.Point(190, 178)
      Me.btnQuit.Name = "btnQuit"
      Me.btnQuit.Size = New System.Drawing.Size(75, 23)
      Me.btnQuit.TabIndex = 13
      Me.btnQuit.Text = "終了"
      Me.btnQuit.UseVisualStyleBackColor = True
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.Location = New System.Drawing.Point(162, 113)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(29, 12)
      Me.Label1.TabIndex = 14
      Me.Label1.Text = "年齢"
      '
      'lblAge
      '
      Me.lblAge.AutoSize = True
      Me.lblAge.BackColor = System.Drawing.Color.White
      Me.lblAge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.lblAge.Location = New System.Drawing.Point(197, 113)
      Me.lblAge.Name = "lblAge"
      Me.lblAge.Size = New System.Drawing.Size(2, 14)
      Me.lblAge.TabIndex = 15
      '
      'frmMain
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(292, 218)
      Me.ControlBox = False
      Me.Controls.Add(Me.lblAge)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.btnQuit)
      Me.Controls.Add(Me.btnGet)
      Me.Controls.Add(Me.btnClear)
      Me.Controls.Add(Me.btnSet)
      Me.Controls.Add(Me.txtIncome)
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
      Me.Text = "「Human」クラスのテスト"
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
   Friend WithEvents txtIncome As System.Windows.Forms.TextBox
   Friend WithEvents lblIncome As System.Windows.Forms.Label
   Friend WithEvents btnSet As System.Windows.Forms.Button
   Friend WithEvents btnClear As System.Windows.Forms.Button
   Friend WithEvents btnGet As System.Windows.Forms.Button
   Friend WithEvents btnQuit As System.Windows.Forms.Button
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents lblAge As System.Windows.Forms.Label

End Class
