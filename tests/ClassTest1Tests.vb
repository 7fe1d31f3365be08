Imports System.Windows.Forms
Imports MyClassLibrary
Imports Xunit

' The form tests share Mono's one Windows Forms toolkit; all tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Controls are looked up by name in the form's own Controls collection, so each box and button
''' must sit directly on the form.
''' </summary>
Public Class ClassTest1Tests

    <Fact>
    Public Sub frmMain_WritesClearsAndReadsBack()
        ' Exactly 30 years back makes the birthday fall today, so the age shown must be 30, not
        ' 29.
        Dim ldteBirth As Date = Today.AddYears(-30)
        Using lobjForm As New ClassTest1.frmMain
            lobjForm.Show()
            Dim lobjBoxes As Control.ControlCollection = lobjForm.Controls
            lobjBoxes("txtFamilyName").Text = "山田"
            lobjBoxes("txtFirstName").Text = "太郎"
            lobjBoxes("txtFurigana").Text = "ヤマダタロウ"
            ' Short date in the current culture, the same format compared after Get.
            lobjBoxes("txtBirthday").Text = ldteBirth.ToString("d")
            lobjBoxes("txtIncome").Text = "5000000"

            CType(lobjBoxes("btnSet"), Button).PerformClick()
            ' Clearing between Set and Get makes the later checks prove the values came back from
            ' what Set stored, not from leftover box text.
            CType(lobjBoxes("btnClear"), Button).PerformClick()
            For Each lstrName As String In {"txtFamilyName", "txtFirstName", "txtFurigana", "txtBirthday", "txtIncome"}
                Assert.Equal("", lobjBoxes(lstrName).Text)
            Next

            CType(lobjBoxes("btnGet"), Button).PerformClick()
            Assert.Equal("山田", lobjBoxes("txtFamilyName").Text)
            Assert.Equal("太郎", lobjBoxes("txtFirstName").Text)
            Assert.Equal("ヤマダタロウ", lobjBoxes("txtFurigana").Text)
            Assert.Equal(ldteBirth.ToString("d"), lobjBoxes("txtBirthday").Text)
            ' Income comes back formatted as currency, not as the digits typed.
            Assert.Equal(5000000L.ToString("c"), lobjBoxes("txtIncome").Text)
            Assert.Equal("30", lobjBoxes("lblAge").Text)

            ' The currency text shown is written again, with no message, and read back as the same amount.
            Assert.Equal(0, fncPressClosingMessages(CType(lobjBoxes("btnSet"), Button)))
            ' Set was just given the currency text, so it must have stored the same amount, which
            ' this Clear and Get confirm.
            CType(lobjBoxes("btnClear"), Button).PerformClick()
            CType(lobjBoxes("btnGet"), Button).PerformClick()
            Assert.Equal(5000000L.ToString("c"), lobjBoxes("txtIncome").Text)
        End Using
    End Sub

    <Fact>
    Public Sub frmMain_WriteAfterClearIsTurnedAwayAndKeepsEarlierValues()
        Using lobjForm As New ClassTest1.frmMain
            lobjForm.Show()
            Dim lobjBoxes As Control.ControlCollection = lobjForm.Controls
            lobjBoxes("txtFamilyName").Text = "山田"
            lobjBoxes("txtBirthday").Text = Today.AddYears(-30).ToString("d")
            lobjBoxes("txtIncome").Text = "5000000"
            CType(lobjBoxes("btnSet"), Button).PerformClick()

            CType(lobjBoxes("btnClear"), Button).PerformClick()
            ' With the boxes empty, Set must bring up at least one message box.
            Assert.NotEqual(0, fncPressClosingMessages(CType(lobjBoxes("btnSet"), Button)))

            ' Get still shows the values from the first Set, so the rejected press left them
            ' untouched.
            CType(lobjBoxes("btnGet"), Button).PerformClick()
            Assert.Equal("山田", lobjBoxes("txtFamilyName").Text)
            Assert.Equal(5000000L.ToString("c"), lobjBoxes("txtIncome").Text)
        End Using
    End Sub

    <Fact>
    Public Sub clsHuman2_FutureBirthdayIsRaisedAndNotKept()
        Dim lobjHuman As New clsHuman2
        Dim ldteRaised As Date
        AddHandler lobjHuman.FutureBirth, Sub(dteBirth) ldteRaised = dteBirth
        ' A valid birthday is set first so the rejection can be seen to keep it.
        lobjHuman.pdteBirthday = Today.AddYears(-20)

        ' Tomorrow is the nearest date the setter's strict comparison rejects.
        lobjHuman.pdteBirthday = Today.AddDays(1)

        Assert.Equal(Today.AddDays(1), ldteRaised)
        Assert.Equal(Today.AddYears(-20), lobjHuman.pdteBirthday)
    End Sub

    <Fact>
    Public Sub clsHuman2_AgeTurnsOnTheBirthday()
        Dim lobjHuman As New clsHuman2
        ' One day short of 20 years puts the birthday tomorrow, so the age is still 19.
        lobjHuman.pdteBirthday = Today.AddYears(-20).AddDays(1)
        Assert.Equal(19, lobjHuman.tfncAge())
        lobjHuman.pdteBirthday = Today.AddYears(-20)
        Assert.Equal(20, lobjHuman.tfncAge())
    End Sub

End Class
