'*********************************************************************************
'　機能：   人の氏名、フリガナ、誕生日、年収を保持する
'　備考：   未来の誕生日は保持せず、FutureBirthイベントで伝える
'*********************************************************************************
Public Class clsHuman2

   ''' <summary>
   ''' Only the setter writes it, and only with a date on or before today.
   ''' </summary>
   Private mdteBirthday As Date

   Public Event FutureBirth(ByVal dteBirth As Date)

   Public Property pstrFamilyName As String
   Public Property pstrFirstName As String
   Public Property pstrfurigana As String
   Public Property plngIncome As Long

   '*********************************************************************************
   '　機能：   誕生日を設定する
   '　備考：   今日より後の日付ならFutureBirthイベントを起こし、元の誕生日のままとする
   '*********************************************************************************
   Public Property pdteBirthday() As Date
      Get
         Return mdteBirthday
      End Get
      Set(ByVal value As Date)
         ' Today is at midnight, so today's date itself is kept and tomorrow is the first rejected
         ' date. A value carrying a time later today also compares greater and is rejected.
         If value > Today Then
            RaiseEvent FutureBirth(value)
         Else
            mdteBirthday = value
         End If
      End Set
   End Property

   '*********************************************************************************
   '　機能：   誕生日から今日までの満年齢を求める
   '　引数：   なし
   '　戻値：   年齢
   '　備考：   今年の誕生日がまだ来ていなければ1つ少なくなる
   '*********************************************************************************
   Public Function tfncAge() As Integer
      Dim lintAge As Integer = Today.Year - mdteBirthday.Year
      ' Same rule as clsEmployee's mfncAge: on the birthday itself the full year counts, and one
      ' day before it does not.
      If Today < mdteBirthday.AddYears(lintAge) Then
         lintAge -= 1
      End If
      Return lintAge
   End Function

End Class
