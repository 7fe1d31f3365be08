' Copies text box input into one shared clsEmployee object and shows its values back on the form.
' The Set button first runs ValidateChildren, so the birthday, salary and bonus Validating
' handlers can reject text that will not parse before mprcPropertySet parses it. The Get button
' writes the object's values, including tfncName and tfncAge, back into the controls through
' mprcPropertyGet. The object is held WithEvents, so its WrongAge event reaches
' mobjEmployee_WrongAge, which blanks the birthday box and puts focus back on it. Clear blanks the
' inputs and leaves the object unchanged.
Imports MyClassLibrary2
Public Class frmMain
    ''' <summary>
    ''' Created where it is declared, so every handler shares one instance from the start, and Get
    ''' before any Set shows whatever values the class begins with.
    ''' </summary>
    Private WithEvents mobjEmployee As New clsEmployee
    '*********************************************************************************
    '　機能：   clsEmployeeクラスのプロパティにテキストボックスの値を設定する
    '　引数：   なし
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub mprcPropertySet()
        With mobjEmployee
            .pstrFamilyName = txtFamilyName.Text
            .pstrFirstName = txtFirstName.Text
            .pstrfurigana = txtFurigana.Text
            .pstrDepartment = txtDepartment.Text
            .pstrPost = txtPost.Text
            ' Parses with the current culture; text that is not a date throws FormatException,
            ' which txtBirthday_Validating screens out when focus leaves the box and before a write.
            .pdteBirthday = Date.Parse(txtBirthday.Text)
            ' Currency style accepts the culture's currency symbol, thousands separators and a
            ' decimal point, so the "c" text that mprcPropertyGet writes parses back; "1,234.00"
            ' gives 1234, but "1.5" throws OverflowException because a Long cannot keep a nonzero
            ' fraction.
            .plngSalary = Long.Parse(txtSalary.Text, Globalization.NumberStyles.Currency)
            .plngBonus = Long.Parse(txtBonus.Text, Globalization.NumberStyles.Currency)
        End With
    End Sub

    '*********************************************************************************
    '　機能：   clsEmployeeクラスのプロパティの値をテキストボックスの値に設定する
    '　引数：   なし
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub mprcPropertyGet()
        With mobjEmployee
            txtFamilyName.Text = .pstrFamilyName
            txtFirstName.Text = .pstrFirstName
            lblName.Text = .tfncName
            txtFurigana.Text = .pstrfurigana
            txtDepartment.Text = .pstrDepartment
            txtPost.Text = .pstrPost
            txtBirthday.Text = .pdteBirthday.ToString("d")
            txtSalary.Text = .plngSalary.ToString("c")
            txtBonus.Text = .plngBonus.ToString("c")
            lblAge.Text = .tfncAge.ToString
        End With

    End Sub

    '*********************************************************************************
    '　機能：   フォーム上のすべてのコントロールの中でname属性の先頭が"txt"になっている
    '           コントロールをクリアする
    '　引数：   なし
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub mprcClear()
        Dim objControl As Control
        ' Me.Controls holds only the form's direct children, so a text box placed inside a panel
        ' or group box is not cleared.
        For Each objControl In Me.Controls
            If objControl.Name Like "txt*" Then
                objControl.Text = ""
            End If
        Next
        ' The two labels are cleared by name because the "txt*" pattern does not match them.
        lblAge.Text = ""
        lblName.Text = ""
    End Sub

    '*********************************************************************************
    '　機能：   登録ボタンにクリックされたらclsEmployeeクラスのプロパティに
    '           入力された値を設定する
    '　引数：   なし
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' ValidateChildren raises Validating on the child controls and returns False when any
        ' handler sets Cancel, so one bad field skips the whole write.
        If Me.ValidateChildren() Then mprcPropertySet()
    End Sub

    '*********************************************************************************
    '　機能：   クリアボタンが押されたら画面上の入力項目をクリアする
    '　引数：  
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        mprcClear()
    End Sub

    '*********************************************************************************
    '　機能：   読み込みボタンがクリックされたらclsEmployeeクラスのプロパティの値を
    '           読み込みフォームに表示する
    '　引数：  
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub btnGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGet.Click
        mprcPropertyGet()
    End Sub

    '*********************************************************************************
    '　機能：   終了ボタンが押されたらプログラムを終了する
    '　引数：  
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
        Application.Exit()
    End Sub

    '*********************************************************************************
    '　機能：   入力された誕生日が日付として解釈できない場合、メッセージを表示して
    '           入力をやり直させる
    '　引数：   なし
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub txtBirthday_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBirthday.Validating
        ' The parsed value is discarded; only whether Parse throws matters, and setting Cancel
        ' keeps focus in the box.
        Try
            Dim TargetDate As Date = Date.Parse(txtBirthday.Text)
        Catch ex As FormatException
            MessageBox.Show("「yyyy/mm/dd」の形式で入力してください")
            txtBirthday.Text = ""
            e.Cancel = True
        End Try

    End Sub

    '*********************************************************************************
    '　機能：   入力された給与・ボーナスが数値として解釈できない場合、メッセージを表示して
    '           入力をやり直させる
    '　引数：   なし
    '　戻値：   なし
    '　備考：   なし
    '*********************************************************************************
    Private Sub txtSalaryBonus_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSalary.Validating, txtBonus.Validating
        ' One handler serves both amount boxes, and sender tells it which box to check and clear.
        Dim objTextBox As TextBox = CType(sender, TextBox)
        Try
            Dim TargetAmount As Long = Long.Parse(objTextBox.Text, Globalization.NumberStyles.Currency)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            MessageBox.Show("数値で入力してください")
            objTextBox.Text = ""
            e.Cancel = True
        End Try
    End Sub

    '*********************************************************************************
    '　機能：   年齢が不適切だった場合、クラスモジュールから伝達されたイベントに
    '           対するイベントコードを実行する
    '*********************************************************************************
    Private Sub mobjEmployee_WrongAge(ByVal dteBirth As Date) Handles mobjEmployee.WrongAge
        MessageBox.Show("誕生日が" & dteBirth.ToString & "の人は、当社の社員には成れません")
        With txtBirthday
            .Text = "" : .Focus()
        End With
    End Sub

End Class
