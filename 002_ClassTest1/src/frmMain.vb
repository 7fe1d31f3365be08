' Copies the text boxes into a clsHuman2 object and back. btnSet runs ValidateChildren, so the
' birthday and income Validating handlers gate mprcPropertySet. btnGet writes the object's values,
' as a short date and currency, plus its age back into the form. mobjHuman is the only shared
' state, and its FutureBirth event empties the birthday box.
Imports MyClassLibrary

Public Class frmMain

   Private WithEvents mobjHuman As New clsHuman2


   Private Sub mprcPropertySet()
      With mobjHuman
         .pstrFamilyName = txtFamilyName.Text
         .pstrFirstName = txtFirstName.Text
         .pstrfurigana = txtFurigana.Text
         .pdteBirthday = Date.Parse(txtBirthday.Text)

         'ワークアラウンド：「¥」に対し「\」とした場合の処置
         Dim lstrWork As String = txtIncome.Text
         Dim lstrIncome As String

         ' Only one leading "\" is removed; txtIncome_Validating has already turned away empty
         ' text, which Substring would throw on.
         If lstrWork.Substring(0, 1) = "\" Then
            lstrIncome = lstrWork.Substring(1)
         Else
            lstrIncome = lstrWork
         End If

         ' NumberStyles.Currency accepts group separators and the current culture's currency
         ' symbol, so text written by mprcPropertyGet's ToString("c") can be parsed again.
         .plngIncome = Long.Parse(lstrIncome, Globalization.NumberStyles.Currency)

      End With
   End Sub

   Private Sub mprcPropertyGet()
      With mobjHuman
         txtFamilyName.Text = .pstrFamilyName
         txtFirstName.Text = .pstrFirstName
         txtFurigana.Text = .pstrfurigana
         txtBirthday.Text = .pdteBirthday.ToString("d")
         txtIncome.Text = .plngIncome.ToString("c")
         lblAge.Text = .tfncAge().ToString

      End With
   End Sub

   Private Sub mprcClear()
      Dim lobjControl As Control

      ' Only the form's direct children are visited, so text boxes inside containers stay filled;
      ' lblAge and mobjHuman are left unchanged.
      For Each lobjControl In Controls
         If lobjControl.Name Like "txt*" Then
            lobjControl.Text = ""
         End If
      Next

   End Sub

   Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
      ' ValidateChildren returns False if any Validating handler set e.Cancel, so the parses in
      ' mprcPropertySet only see accepted text.
      If ValidateChildren() Then mprcPropertySet()
   End Sub

   Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
      mprcClear()
   End Sub

   Private Sub btnGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGet.Click
      mprcPropertyGet()

   End Sub

   Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
      Me.Close()
      System.Windows.Forms.Application.Exit()
   End Sub

   ''' <summary>
   ''' Empties only the birthday box; the other fields keep their text.
   ''' </summary>
   Private Sub mobjHuman_FutureBirth(ByVal dtebirth As Date) Handles mobjHuman.FutureBirth
      MessageBox.Show("「誕生日」が未来の日付です")
      txtBirthday.Text = ""
   End Sub

   Private Sub txtBirthday_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBirthday.Validating
      Try
         Dim ldteBirth As Date = Date.Parse(txtBirthday.Text)
      Catch ex As FormatException
         MessageBox.Show("「yyyy/mm/dd」の形式で入力してください")
         txtBirthday.Text = ""
         ' Cancelling keeps focus here and makes ValidateChildren return False, which blocks
         ' btnSet.
         e.Cancel = True
      End Try
   End Sub

   Private Sub txtIncome_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIncome.Validating
      Try
         Dim llngIncome As Long = Long.Parse(txtIncome.Text, Globalization.NumberStyles.Currency)
      Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
         MessageBox.Show("数値で入力してください")
         txtIncome.Text = ""
         e.Cancel = True
      End Try
   End Sub
End Class
