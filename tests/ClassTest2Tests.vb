Imports System.Windows.Forms
Imports MyClassLibrary2
Imports Xunit

Public Class ClassTest2Tests

    <Fact>
    Public Sub frmMain_WritesClearsAndReadsBack()
        ' Age 40 lies inside clsEmployee's accepted 15 to 65 range.
        Dim ldteBirth As Date = Today.AddYears(-40)
        Using lobjForm As New ClassTest2.frmMain
            lobjForm.Show()
            Dim lobjBoxes As Control.ControlCollection = lobjForm.Controls
            ' One table both fills the boxes and supplies the expected text after Get.
            Dim lstrValues As New Dictionary(Of String, String) From {
                {"txtFamilyName", "佐藤"}, {"txtFirstName", "花子"}, {"txtFurigana", "サトウハナコ"},
                {"txtDepartment", "営業部"}, {"txtPost", "課長"}, {"txtBirthday", ldteBirth.ToString("d")},
                {"txtSalary", "300000"}, {"txtBonus", "500000"}}
            For Each lobjPair In lstrValues
                lobjBoxes(lobjPair.Key).Text = lobjPair.Value
            Next

            CType(lobjBoxes("btnSet"), Button).PerformClick()
            CType(lobjBoxes("btnClear"), Button).PerformClick()
            ' Clear must also empty the name and age labels, not only the text boxes.
            For Each lstrName As String In lstrValues.Keys.Concat({"lblName", "lblAge"})
                Assert.Equal("", lobjBoxes(lstrName).Text)
            Next

            CType(lobjBoxes("btnGet"), Button).PerformClick()
            ' Salary and bonus are left out here because Get shows them as currency, which is
            ' checked below.
            For Each lstrName As String In {"txtFamilyName", "txtFirstName", "txtFurigana", "txtDepartment", "txtPost", "txtBirthday"}
                Assert.Equal(lstrValues(lstrName), lobjBoxes(lstrName).Text)
            Next
            ' Family and first name joined by one space, as tfncName builds them.
            Assert.Equal("佐藤 花子", lobjBoxes("lblName").Text)
            Assert.Equal("40", lobjBoxes("lblAge").Text)
            Assert.Equal(300000L.ToString("c"), lobjBoxes("txtSalary").Text)
            Assert.Equal(500000L.ToString("c"), lobjBoxes("txtBonus").Text)

            ' The currency text shown is written again, with no message, and read back as the same amounts.
            Assert.Equal(0, fncPressClosingMessages(CType(lobjBoxes("btnSet"), Button)))
            ' Clear and Get again show that writing back the currency text kept both amounts.
            CType(lobjBoxes("btnClear"), Button).PerformClick()
            CType(lobjBoxes("btnGet"), Button).PerformClick()
            Assert.Equal(300000L.ToString("c"), lobjBoxes("txtSalary").Text)
            Assert.Equal(500000L.ToString("c"), lobjBoxes("txtBonus").Text)
        End Using
    End Sub

    <Fact>
    Public Sub frmMain_WriteWithEmptyOrNonNumericBoxesIsTurnedAway()
        Using lobjForm As New ClassTest2.frmMain
            lobjForm.Show()
            Dim lobjBoxes As Control.ControlCollection = lobjForm.Controls
            Dim lobjSet As Button = CType(lobjBoxes("btnSet"), Button)

            ' Nothing typed: the birthday, salary and bonus boxes are empty.
            lobjBoxes("txtFamilyName").Text = "佐藤"
            ' Set with only a family name must bring up at least one message.
            Assert.NotEqual(0, fncPressClosingMessages(lobjSet))

            lobjBoxes("txtBirthday").Text = Today.AddYears(-40).ToString("d")
            ' A non-numeric salary is still turned away, even with a valid birthday and bonus.
            lobjBoxes("txtSalary").Text = "abc"
            lobjBoxes("txtBonus").Text = "500000"
            Assert.NotEqual(0, fncPressClosingMessages(lobjSet))
            ' The rejected salary box is expected to be emptied.
            Assert.Equal("", lobjBoxes("txtSalary").Text)

            CType(lobjBoxes("btnGet"), Button).PerformClick()
            ' Get showing an empty family name means neither rejected press stored anything.
            Assert.Equal("", lobjBoxes("txtFamilyName").Text)
        End Using
    End Sub

    <Fact>
    Public Sub clsEmployee_AgeOutside15To65IsRaisedAndNotKept()
        Dim lobjEmployee As New clsEmployee
        Dim lintRaised As Integer
        ' Counts every WrongAge raise; the date passed is not checked.
        AddHandler lobjEmployee.WrongAge, Sub(dteBirth) lintRaised += 1

        ' Exactly 15 today is the lower bound and is kept.
        lobjEmployee.pdteBirthday = Today.AddYears(-15)
        Assert.Equal(Today.AddYears(-15), lobjEmployee.pdteBirthday)
        ' One day after 66 years back gives age 65, the upper bound, and is kept.
        lobjEmployee.pdteBirthday = Today.AddYears(-66).AddDays(1)
        Assert.Equal(Today.AddYears(-66).AddDays(1), lobjEmployee.pdteBirthday)
        Assert.Equal(0, lintRaised)

        ' One day short of 15 gives 14, which is turned away.
        lobjEmployee.pdteBirthday = Today.AddYears(-15).AddDays(1)
        ' Exactly 66 years back gives 66, which is turned away.
        lobjEmployee.pdteBirthday = Today.AddYears(-66)
        Assert.Equal(2, lintRaised)
        ' After both rejections the last accepted birthday is still stored.
        Assert.Equal(Today.AddYears(-66).AddDays(1), lobjEmployee.pdteBirthday)
    End Sub

End Class
