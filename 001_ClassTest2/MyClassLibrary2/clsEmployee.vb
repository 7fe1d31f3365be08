'*********************************************************************************
'　機能：   社員の氏名、フリガナ、部課名、役職、誕生日、給与、ボーナスを保持する
'　備考：   年齢が15歳未満か65歳を超える誕生日は保持せず、WrongAgeイベントで伝える
'*********************************************************************************
Public Class clsEmployee

    ''' <summary>
    ''' Written only by the pdteBirthday setter, and only after its age check passes. Until then it
    ''' holds the Date default, so tfncAge on a fresh object counts from year 1.
    ''' </summary>
    Private mdteBirthday As Date

    ''' <summary>
    ''' Carries the rejected date, not the birthday that stays stored.
    ''' </summary>
    Public Event WrongAge(ByVal dteBirth As Date)

    Public Property pstrFamilyName As String
    Public Property pstrFirstName As String
    Public Property pstrfurigana As String
    Public Property pstrDepartment As String
    Public Property pstrPost As String
    Public Property plngSalary As Long
    Public Property plngBonus As Long

    '*********************************************************************************
    '　機能：   誕生日を設定する
    '　備考：   その誕生日の人の年齢が15歳未満か65歳を超えるならWrongAgeイベントを起こし、
    '           元の誕生日のままとする
    '*********************************************************************************
    Public Property pdteBirthday() As Date
        Get
            Return mdteBirthday
        End Get
        Set(ByVal value As Date)
            Dim lintAge As Integer = mfncAge(value)
            ' Both ends are inclusive. A birthday exactly 15 years ago gives 15 and is kept. One
            ' exactly 66 years ago gives 66 and is turned away, while one a day later gives 65 and
            ' is kept.
            If lintAge < 15 OrElse lintAge > 65 Then
                ' No exception is thrown, so a caller learns of the rejection only through a
                ' WrongAge handler.
                RaiseEvent WrongAge(value)
            Else
                mdteBirthday = value
            End If
        End Set
    End Property

    '*********************************************************************************
    '　機能：   誕生日から今日までの満年齢を求める
    '　引数：   なし
    '　戻値：   年齢
    '　備考：   なし
    '*********************************************************************************
    Public Function tfncAge() As Integer
        ' Measured against today at each call, so the value can pass 65 after the birthday was
        ' accepted.
        Return mfncAge(mdteBirthday)
    End Function

    '*********************************************************************************
    '　機能：   姓と名を空白1つでつないだ氏名を返す
    '　引数：   なし
    '　戻値：   氏名
    '　備考：   なし
    '*********************************************************************************
    Public Function tfncName() As String
        Return pstrFamilyName & " " & pstrFirstName
    End Function

    '*********************************************************************************
    '　機能：   指定された誕生日の人の今日の満年齢を求める
    '　引数：   dteBirth - 誕生日
    '　戻値：   年齢
    '　備考：   今年の誕生日がまだ来ていなければ1つ少なくなる
    '*********************************************************************************
    Private Function mfncAge(ByVal dteBirth As Date) As Integer
        Dim lintAge As Integer = Today.Year - dteBirth.Year
        ' AddYears(lintAge) moves the birthday into this year. If that date is still ahead, for
        ' example next month, the plain year difference is one too many.
        If Today < dteBirth.AddYears(lintAge) Then
            lintAge -= 1
        End If
        Return lintAge
    End Function

End Class
