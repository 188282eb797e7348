''' <summary>
''' Checks the main window's birthday grid: which profiles it lists for the day window chosen in
''' cboDays, their order, ages and colours, its refresh after the profiles dialog, and that clicking
''' a row fills the calculator with that birth date. Each test starts from a new data folder, and
''' AddProfile puts the profiles straight into BIRD before the form is shown.
''' </summary>
Public Class BirthdayListTests

    ''' <summary>
    ''' Joins columns 1 and 4 of each data row; grid.Rows counts the title row too, so rows 1 to
    ''' Rows - 1 cover every listed birthday.
    ''' </summary>
    Private Function Rows(ByVal grid As AxMSFlexGridLib.AxMSFlexGrid) As List(Of String)
        Dim list As New List(Of String)
        For r = 1 To grid.Rows - 1
            list.Add(grid.get_TextMatrix(r, 1) & " " & grid.get_TextMatrix(r, 4))
        Next
        Return list
    End Function

    Private Sub AddProfileOn(ByVal d As Date, ByVal s_Name As String, ByVal s_DisplayType As String)
        AddProfile(s_Name, "X", d.Month, d.Day, 1990, s_DisplayType)
    End Sub

    <Fact>
    Sub List_ShowsTheWindowsBirthdays_InOrder_ColouredByDisplayType_AndRefreshes()
        NewDataFolder()
        ' With a ten-day window, the profile 40 days ahead falls outside and the other three show.
        ' Upcoming ones carry a minus sign in column 4 and past ones a plus.
        AddProfileOn(Today.AddDays(40), "Far", "R")
        AddProfileOn(Today.AddDays(-5), "Past", "BH")
        AddProfileOn(Today, "Now", "R")
        AddProfileOn(Today.AddDays(3), "Soon", "B")
        Using f As New frmMain
            f.Show()
            f.cboDays.Text = "10"
            Dim list = Rows(f.MSFlexgrid)
            Assert.Equal(3, list.Count)
            Assert.StartsWith("Soon X -", list(0))
            Assert.Equal("Now X -0", list(1))
            Assert.StartsWith("Past X +", list(2))
            Assert.Equal(CStr(Today.Year - 1990), f.MSFlexgrid.get_TextMatrix(2, 3))

            ' The cast reaches the DataGridView's own rows, where index 0 is grid row 1.
            Dim cells = DirectCast(f.MSFlexgrid, DataGridView).Rows
            Assert.Equal({Color.MistyRose, Color.Gray, Color.Red},
                         {cells(0).Cells(1).Style.BackColor, cells(1).Cells(1).Style.BackColor, cells(2).Cells(4).Style.BackColor})
            Assert.True(cells(0).Cells(2).Style.Font.Bold)
            Assert.Null(cells(1).Cells(2).Style.Font)
            Assert.Equal(Color.White, cells(2).Cells(1).Style.ForeColor)

            f.cboDays.Text = "60"
            Assert.StartsWith("Far X -", Rows(f.MSFlexgrid)(0))

            AddProfileOn(Today.AddDays(1), "New", "R")
            Answer(Sub() f.btnProfiles.PerformClick(), DialogResult.Cancel)
            Assert.Equal(5, Rows(f.MSFlexgrid).Count)
        End Using
    End Sub

    <Fact>
    Sub ClickingAListedBirthday_PutsItsBirthDateInTheCalculator_AndShowsTheAge()
        NewDataFolder()
        AddProfile("Ann", "Lee", Today.Month, Today.Day, 1990, "R")
        Using f As New frmMain
            f.Show()
            ' BC is chosen first, so the AD age expected below shows that the click also sets the
            ' era.
            f.cbo_AD_1.Text = "BC"
            ClickGridRow(f.MSFlexgrid, 1)
            Assert.Equal({Today.Month - 1, CStr(Today.Day), "1990"},
                         {CObj(f.cboMonth_1.SelectedIndex), f.cboDay_1.Text, f.cboYear_1.Text})
            Assert.Equal("Years: " & (Today.Year - 1990) & ", Months: 0, Days: 0", f.txtDisplay.Text)
        End Using
    End Sub

End Class
