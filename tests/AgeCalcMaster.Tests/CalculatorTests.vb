''' <summary>
''' Checks the age arithmetic of CalculateAge and DaysApart with worked dates, then drives frmMain
''' and frmMain_Basic through their combo boxes. They calculate, reject bad dates with a "Date
''' Error!" dialog, trim the day list to the month and keep the eras in range. frmMain also clears,
''' and both restore the birth date from the settings the next time they open. Month lists are
''' zero-based, so SelectedIndex 2 is March and 11 is December.
''' </summary>
Public Class CalculatorTests

    <Fact>
    Sub CalculateAge_BorrowsMonthLengths_CountsBCWithNoYearZero_AndRejectsALaterBirth()
        ' From 3/14/1990 to 12/15/2026 there is nothing to borrow: 36 years, 12 - 3 = 9 months and
        ' 15 - 14 = 1 day.
        Assert.Equal("Years: 36, Months: 9, Days: 1", CalculateAge(1990, 3, 14, "AD", 2026, 12, 15, False))
        ' November's 30 days are borrowed; from January 31 to March 1, February's 28 and then January's.
        Assert.Equal("Years: 25, Months: 11, Days: 25", CalculateAge(2000, 12, 20, "AD", 2026, 12, 15, False))
        Assert.Equal("Years: 26, Months: 0, Days: 29", CalculateAge(2000, 1, 31, "AD", 2026, 3, 1, False))
        Assert.Equal("Years: 2035, Months: 0, Days: 0", CalculateAge(10, 1, 1, "BC", 2026, 1, 1, False))
        Assert.Equal("1", CalculateAge(1, 6, 1, "BC", 1, 6, 1, True))
        ' Days come to 15 - 16 = -1, and borrowing November's 30 makes 29. Months fall to -1 and
        ' wrap to 11, which takes years to -1, so the result is "-1".
        Assert.Equal("-1", CalculateAge(2026, 12, 16, "AD", 2026, 12, 15, False))
    End Sub

    <Fact>
    Sub DaysApart_CountsForwardAcrossMonths_AndIntoTheNextYear()
        ' March 10 to May 4 is 21 + 30 + 4 = 55 days, and December 15 to January 3 is 16 + 3 = 19.
        Assert.Equal(55, DaysApart("3/10/2020", "5/4/2020"))
        Assert.Equal(19, DaysApart("12/15/2026", "1/3/2027"))
        Assert.Equal(0, DaysApart("12/15/2026", "12/15/2026"))
        ' February has its 29th day in a leap year.
        Assert.Equal(24, DaysApart("2/10/2028", "3/5/2028"))
    End Sub

    <Fact>
    Sub MainWindow_Calculates_Clears_FollowsTheMonth_AndRemembersTheBirthDate()
        NewDataFolder()
        Using f As New frmMain
            f.Show()
            f.cboMonth_1.SelectedIndex = 2 : f.cboDay_1.Text = "14" : f.cboYear_1.Text = "1990"
            f.cboMonth_2.SelectedIndex = 11 : f.cboDay_2.Text = "15" : f.cboYear_2.Text = "2026"
            f.btnCalculator.PerformClick()
            Assert.Equal("Years: 36, Months: 9, Days: 1", f.txtDisplay.Text)

            f.cboYear_1.Text = "2030"
            Assert.Equal("Date Error!", Answer(Sub() f.btnCalculator.PerformClick(), DialogResult.OK))
            f.cboYear_1.Text = ""
            Assert.Equal("Date Error!", Answer(Sub() f.btnCalculator.PerformClick(), DialogResult.OK))

            ' February has no day 31, so the list shrinks to February's 28 days and the chosen day
            ' follows it down.
            f.cboDay_1.Text = "31"
            f.cboMonth_1.SelectedIndex = 1
            Assert.Equal(28, f.cboDay_1.Items.Count)
            Assert.Equal("28", f.cboDay_1.Text)

            ' Year 0 under BC is moved to 1, and the second date refuses BC.
            f.cboYear_1.Text = "0"
            f.cbo_AD_1.Text = "BC"
            Assert.Equal("1", f.cboYear_1.Text)
            f.cbo_AD_2.Text = "BC"
            Assert.Equal("AD", f.cbo_AD_2.Text)

            f.btnClear.PerformClick()
            Assert.Equal({0, "1", SystemYear(), "AD", ""},
                         {CObj(f.cboMonth_1.SelectedIndex), f.cboDay_1.Text, f.cboYear_1.Text, f.cbo_AD_1.Text, f.txtDisplay.Text})

            Assert.Null(PassControl(f, "txtNone"))

            ' These values are written to the settings on close and read back by the next frmMain.
            f.cboMonth_1.SelectedIndex = OtherLengthMonth() : f.cboDay_1.Text = "4" : f.cboYear_1.Text = "1976" : f.cboDays.Text = "30"
            f.Close()
        End Using
        Using f As New frmMain
            f.Show()
            Assert.Equal({OtherLengthMonth(), "4", "1976", "30"}, {CObj(f.cboMonth_1.SelectedIndex), f.cboDay_1.Text, f.cboYear_1.Text, f.cboDays.Text})
            ' The day list follows the restored month, not the current one.
            Assert.Equal(CInt(DaysInMonth(OtherLengthMonth() + 1)), f.cboDay_1.Items.Count)
        End Using
    End Sub

    <Fact>
    Sub BasicWindow_Calculates_RejectsALaterBirth_AndRemembersTheBirthDate()
        Using f As New frmMain_Basic
            f.Show()
            f.cboMonth_1.SelectedIndex = 11 : f.cboDay_1.Text = "20" : f.cboYear_1.Text = "2000"
            f.cboMonth_2.SelectedIndex = 11 : f.cboDay_2.Text = "15" : f.cboYear_2.Text = "2026"
            f.btnCalculator.PerformClick()
            Assert.Equal("Years: 25, Months: 11, Days: 25", f.txtDisplay.Text)

            f.cboYear_1.Text = "2030"
            Assert.Equal("Date Error!", Answer(Sub() f.btnCalculator.PerformClick(), DialogResult.OK))
            f.cboMonth_1.SelectedIndex = OtherLengthMonth() : f.cboYear_1.Text = "1999"
            f.Close()
        End Using
        Using f As New frmMain_Basic
            f.Show()
            Assert.Equal({OtherLengthMonth(), "20", "1999"}, {CObj(f.cboMonth_1.SelectedIndex), f.cboDay_1.Text, f.cboYear_1.Text})
            Assert.Equal(CInt(DaysInMonth(OtherLengthMonth() + 1)), f.cboDay_1.Items.Count)
        End Using
    End Sub

End Class
