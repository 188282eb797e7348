' Runs the main window of an age calculator. Two date dialogs feed CalculateAge: dialog 1 holds a
' birth date, and dialog 2 holds a reference date that starts at today. A grid lists profiles
' whose birthday falls within a chosen number of days before or after today. The load handler
' fills the combo boxes, restores the values saved by the closing handler, then builds the grid,
' with b_FormLoading keeping the month handlers idle meanwhile. Clicking a grid row copies that
' profile's birth date into dialog 1. In timed mode a timer counts ticks, blocks normal closing
' and disposes the form when the allowed seconds run out.
Option Explicit On

Imports MSFlexGridLib


Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Set only when the timed mode shuts the form down; the closing and profile handlers then skip
    ''' their usual work.
    ''' </summary>
    Private b_Dispose As Boolean
    ''' <summary>
    ''' True while frmMain_Load runs, so the month SelectedIndexChanged handlers do not clear and
    ''' refill the day lists mid-setup.
    ''' </summary>
    Private b_FormLoading As Boolean
    ''' <summary>
    ''' Tick counter for the timed mode, compared with mTrialVersion.gi_TrialSeconds in
    ''' TimedVersion_Tick.
    ''' </summary>
    Private i_TimedSeconds As Integer

#Region " Subs "

    ''' <summary>
    ''' Cancels a user close while the timed-mode timer is running. TimedVersion_Tick calls this
    ''' with e = Nothing only after disabling the timer, so e.Cancel is never reached in that call.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Track form time
        i_TimedSeconds = i_TimedSeconds + 1

        'If Form closing as result of Timed Version
        If b_Dispose = True Then
            Exit Sub
        End If

        'If Timer is still running
        If TimedVersion.Enabled = True Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        b_FormLoading = True

        '-------------------------
        'Add items to comboboxes
        cboMonth_1.Items.Add("01 | January")
        cboMonth_1.Items.Add("02 | February")
        cboMonth_1.Items.Add("03 | March")
        cboMonth_1.Items.Add("04 | April")
        cboMonth_1.Items.Add("05 | May")
        cboMonth_1.Items.Add("06 | June")
        cboMonth_1.Items.Add("07 | July")
        cboMonth_1.Items.Add("08 | August")
        cboMonth_1.Items.Add("09 | September")
        cboMonth_1.Items.Add("10 | October")
        cboMonth_1.Items.Add("11 | November")
        cboMonth_1.Items.Add("12 | December")

        cboMonth_2.Items.Add("01 | January")
        cboMonth_2.Items.Add("02 | February")
        cboMonth_2.Items.Add("03 | March")
        cboMonth_2.Items.Add("04 | April")
        cboMonth_2.Items.Add("05 | May")
        cboMonth_2.Items.Add("06 | June")
        cboMonth_2.Items.Add("07 | July")
        cboMonth_2.Items.Add("08 | August")
        cboMonth_2.Items.Add("09 | September")
        cboMonth_2.Items.Add("10 | October")
        cboMonth_2.Items.Add("11 | November")
        cboMonth_2.Items.Add("12 | December")

        cbo_AD_1.Items.Add("AD")
        cbo_AD_1.Items.Add("BC")
        cbo_AD_2.Items.Add("AD")
        cbo_AD_2.Items.Add("BC")

        '-------------------------
        'Size and name columns
        MSFlexgrid.set_ColWidth(0, 100)
        MSFlexgrid.set_ColWidth(1, 2375)
        MSFlexgrid.set_ColWidth(2, 575)
        MSFlexgrid.set_ColWidth(3, 550)
        MSFlexgrid.set_ColWidth(4, 550)

        MSFlexgrid.set_TextMatrix(0, 1, "Name")
        MSFlexgrid.set_TextMatrix(0, 2, "Month")
        MSFlexgrid.set_TextMatrix(0, 3, "Age")
        MSFlexgrid.set_TextMatrix(0, 4, "Days")

        '-------------------------
        PopulateWithNumerics(cboDay_1, 1, DaysInMonth(SystemMonth(False)), True)
        PopulateWithNumerics(cboDay_2, 1, DaysInMonth(SystemMonth(False)), True)
        PopulateWithNumerics(cboYear_1, 0, 9999, True)
        PopulateWithNumerics(cboYear_2, 0, 9999, True)
        PopulateWithNumerics(cboDays, 1, 180, True)

        '-------------------------
        'Set current date to dialog 2
        cboMonth_2.SelectedIndex = SystemMonth(False) - 1
        cboDay_2.Text = SystemDay()
        cboYear_2.Text = SystemYear()
        cbo_AD_2.Text = "AD"

        '-------------------------
        lblDate.Text = "Today is " & SystemMonth(True) & " " & SystemDay() & ", " & SystemYear()

        '-------------------------
        'Retrieve preferences set before exit
        cboMonth_1.SelectedIndex = CInt(GetSetting("Jalveto", "AgeCalcMaster", "cboMonth_1", "0"))
        ' The day list is rebuilt for the restored month, so the saved day below is found in it.
        cboDay_1.Items.Clear()
        PopulateWithNumerics(cboDay_1, 1, DaysInMonth(cboMonth_1.SelectedIndex + 1), True)
        cboDay_1.Text = GetSetting("Jalveto", "AgeCalcMaster", "cboDay_1", "1")
        cboYear_1.Text = GetSetting("Jalveto", "AgeCalcMaster", "cboYear_1", SystemYear())
        cbo_AD_1.Text = GetSetting("Jalveto", "AgeCalcMaster", "cbo_AD_1", "AD")
        cboDays.Text = GetSetting("Jalveto", "AgeCalcMaster", "cboDays", "20")

        '-------------------------
        'Fix blank values
        If cboMonth_1.SelectedIndex = -1 Then cboMonth_1.SelectedIndex = 0
        If cboDay_1.Text = "" Then cboDay_1.Text = "1"
        If cboYear_1.Text = "" Then cboYear_1.Text = SystemYear()
        If cbo_AD_1.Text = "" Then cbo_AD_1.Text = "AD"
        If cboDays.Text = "" Then cboDays.Text = "20"

        '-------------------------
        'Load List if profile/s exist
        CheckBirthdayForList()

        '-------------------------
        'Set form to timed version if necessary
        If mGlobals.gb_TimedVersion Then
            TimedVersion.Enabled = True
        Else
            If mTrialVersion.gb_UseTrialVersion And mTrialVersion.gi_TrialCount > 5 Then
                Me.Text &= "  [Trial Version]"
            End If
        End If

        b_FormLoading = False

    End Sub

    Private Sub btnCalculator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalculator.Click

        ' Any failed CInt on a non-numeric combo text jumps to the same message as a "-1" result
        ' from CalculateAge.
        On Error GoTo CalcErr
        Dim sAge As String = CalculateAge(CInt(cboYear_1.Text), cboMonth_1.SelectedIndex + 1, CInt(cboDay_1.Text), _
                                          cbo_AD_1.Text, CInt(cboYear_2.Text), cboMonth_2.SelectedIndex + 1, _
                                          CInt(cboDay_2.Text), False)

        txtDisplay.Text = String.Empty

        If sAge = "-1" Then GoTo CalcErr
        txtDisplay.Text = sAge

        Exit Sub

CalcErr:
        MsgBox("Unable to calculate date of birth fields must be less than today's date!", MsgBoxStyle.Critical, "Date Error!")

        Exit Sub

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'for testing code
        cboMonth_1.SelectedIndex = 8
        cboDay_1.Text = "31"
        cboYear_1.Text = "1975"
        cbo_AD_1.Text = "AD"

        'for testing code
        cboMonth_2.SelectedIndex = 2
        cboDay_2.Text = "28"
        cboYear_2.Text = "2008"
        cbo_AD_2.Text = "AD"

    End Sub

    ''' <summary>
    ''' Rebuilds the day list for the new month and clamps the day, e.g. day 31 with a month whose
    ''' DaysInMonth is 30 becomes 30. The old day comes from SelectedIndex + 1, which equals the day
    ''' because the list starts at 1.
    ''' </summary>
    Private Sub cboMonth_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth_1.SelectedIndexChanged

        If b_FormLoading = True Then Exit Sub
        Dim i_Day As Integer = cboDay_1.SelectedIndex + 1
        Dim i_NewMonth As Integer = cboMonth_1.SelectedIndex + 1
        Dim i_MaxDays As Integer = CInt(DaysInMonth(cboMonth_1.SelectedIndex + 1))

        cboDay_1.Items.Clear()
        PopulateWithNumerics(cboDay_1, 1, CInt(DaysInMonth(i_NewMonth)), True)
        '-----------------------------------------
        If i_Day > i_MaxDays Then
            cboDay_1.Text = CStr(i_MaxDays)
        Else
            cboDay_1.Text = CStr(i_Day)
        End If

    End Sub

    Private Sub cboMonth_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth_2.SelectedIndexChanged

        If b_FormLoading = True Then Exit Sub
        ' Unlike dialog 1, the day is read from the text, so a typed day that was never selected
        ' from the list is kept.
        Dim i_Day As Integer = CInt(cboDay_2.Text)
        Dim i_NewMonth As Integer = cboMonth_2.SelectedIndex + 1
        Dim i_MaxDays As Integer = CInt(DaysInMonth(cboMonth_2.SelectedIndex + 1))

        cboDay_2.Items.Clear()
        PopulateWithNumerics(cboDay_2, 1, CInt(DaysInMonth(i_NewMonth)), True)
        '-----------------------------------------
        If i_Day > i_MaxDays Then
            cboDay_2.Text = CStr(i_MaxDays)
        Else
            cboDay_2.Text = CStr(i_Day)
        End If

    End Sub

    ''' <summary>
    ''' Only dialog 1 and the day window are saved; TimedVersion_Tick also calls this directly
    ''' because Dispose skips the closing events.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        '-------------------------
        'Save preferences  
        SaveSetting("Jalveto", "AgeCalcMaster", "cboMonth_1", CStr(cboMonth_1.SelectedIndex))
        SaveSetting("Jalveto", "AgeCalcMaster", "cboDay_1", cboDay_1.Text)
        SaveSetting("Jalveto", "AgeCalcMaster", "cboYear_1", cboYear_1.Text)
        SaveSetting("Jalveto", "AgeCalcMaster", "cbo_AD_1", cbo_AD_1.Text)
        SaveSetting("Jalveto", "AgeCalcMaster", "cboDays", cboDays.Text)

    End Sub

    Private Sub cbo_AD_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_AD_1.SelectedIndexChanged
        ' There is no year 0 in BC reckoning, so year 0 is moved to 1 when BC is chosen.
        If cbo_AD_1.Text = "BC" And cboYear_1.Text = "0" Then cboYear_1.Text = "1"
    End Sub

    Private Sub cbo_AD_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_AD_2.SelectedIndexChanged
        ' The reference date is kept in AD; choosing BC is undone at once.
        If cbo_AD_2.Text = "BC" Then cbo_AD_2.Text = "AD"
    End Sub

    Private Sub tmrDate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDate.Tick
        ' Refreshed on every tick so the label follows the date past midnight.
        lblDate.Text = "Today is " & SystemMonth(True) & " " & SystemDay() & ", " & SystemYear()
    End Sub

    Private Sub btnProfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfiles.Click

        Dim o_Frm As New frmProfile
        o_Frm.ShowDialog()
        '-------------------------
        'Load List if profile/s exist
        If b_Dispose = True Then Exit Sub
        CheckBirthdayForList()

    End Sub

    Private Sub tmrLoad_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLoad.Tick

        ' Disabled first so the load routine runs once from this timer.
        tmrLoad.Enabled = False
        frmMain_Load(sender, e)

    End Sub

    ''' <summary>
    ''' Splits profiles into two groups and adds them under the header row. Upcoming birthdays
    ''' within cboDays go into the arrays ending in 2, and recently passed ones go into the plain
    ''' arrays. The arrays are filled from index 1, with n and j as the counts, and index 0 is
    ''' unused.
    ''' </summary>
    Private Sub CheckBirthdayForList()
        'populate MSFlexGrid with Profiles with Birthday within next X days

        Dim i As Integer
        Dim a_Name2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Date2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Available2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Days2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Year2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Month2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Day2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_AD2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Bold2(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Name(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Date(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Available(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Days(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Year(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Month(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Day(Birthdays.BIR_DIAG.UBound) As String
        Dim a_AD(Birthdays.BIR_DIAG.UBound) As String
        Dim a_Bold(Birthdays.BIR_DIAG.UBound) As String
        Dim i_Days As Integer
        Dim i_YearDays As Integer
        Dim s_Name As String
        Dim s_SysDate As String
        Dim s_BirthDate As String
        Dim s_ProfileYear As String
        Dim n As Integer
        Dim n2 As Integer
        Dim j As Integer
        Dim k As Integer
        Dim i_Longest As Integer
        Dim i_Position As Integer
        Dim i_Shortest2 As Integer
        Dim i_Position2 As Integer

        ' Keeps only the header row so each call rebuilds the list from scratch.
        Me.MSFlexgrid.Rows = 1

        'go through list and check original order
        For i = 1 To Birthdays.BIR_DIAG.UBound


            'get todays date
            s_SysDate = SystemMonth(False) & "/" & SystemDay() & "/" & SystemYear()
            s_ProfileYear = SystemYear()

            'Check if birthday passed already, if so then profiles next year
            If SystemMonth(False) > CInt(Birthdays.BIRD(i).DateMonth_Number) Then        'compare systemmonth to dateMonth_Number
                s_ProfileYear = CStr(CDbl(SystemYear()) + 1)
            ElseIf CInt(Birthdays.BIRD(i).DateMonth_Number) = SystemMonth(False) Then
                If CInt(SystemDay()) > CInt(Birthdays.BIRD(i).DateDay) Then
                    s_ProfileYear = CStr(CDbl(SystemYear()) + 1)
                End If
            End If


            'get date of birth this year
            s_BirthDate = Birthdays.BIRD(i).DateMonth_Number & "/" & Birthdays.BIRD(i).DateDay & "/" & s_ProfileYear
            'Compare the two dates and get number of days apart
            i_Days = DaysApart(s_SysDate, s_BirthDate)
            ' The days since the last birthday are the year from it to the next one (366 days when
            ' it holds a February 29) less the days still to come.
            i_YearDays = DaysApart(Birthdays.BIRD(i).DateMonth_Number & "/" & Birthdays.BIRD(i).DateDay & "/" & (CInt(s_ProfileYear) - 1), s_BirthDate)

            'get name
            If Birthdays.BIRD(i).Name_IO = "I" Then
                s_Name = Birthdays.BIRD(i).Name_First & " " & Birthdays.BIRD(i).Name_Last
            Else
                s_Name = Birthdays.BIRD(i).Name_Organization
            End If

            If Not IsNumeric(cboDays.Text) Then cboDays.Text = "20"

            ' Worked case: today 03/10 and a birthday on 03/05. The next birthday is 03/05 next
            ' year, so if DaysApart gives i_Days = 360 and i_YearDays = 365, the difference of 5
            ' places the profile in the passed group, shown as +5 with a 20-day window.
            If i_Days <= CInt(cboDays.Text) Then
                n += 1
                a_Name2(n) = s_Name
                a_Date2(n) = Birthdays.BIRD(i).DateMonth_Number & "/" & Birthdays.BIRD(i).DateDay
                a_Available2(n) = ""
                a_Days2(n) = CStr(i_Days)
                a_Year2(n) = Birthdays.BIRD(i).DateYear
                a_Month2(n) = Birthdays.BIRD(i).DateMonth_Number
                a_Day2(n) = Birthdays.BIRD(i).DateDay
                a_AD2(n) = Birthdays.BIRD(i).DateAD
                a_Bold2(n) = Birthdays.BIRD(i).DisplayType

            ElseIf (i_YearDays - i_Days) <= CInt(cboDays.Text) Then
                j += 1
                a_Name(j) = s_Name
                a_Date(j) = Birthdays.BIRD(i).DateMonth_Number & "/" & Birthdays.BIRD(i).DateDay
                a_Available(j) = ""
                a_Days(j) = CStr(i_YearDays - i_Days)
                a_Year(j) = Birthdays.BIRD(i).DateYear
                a_Month(j) = Birthdays.BIRD(i).DateMonth_Number
                a_Day(j) = Birthdays.BIRD(i).DateDay
                a_AD(j) = Birthdays.BIRD(i).DateAD
                a_Bold(j) = Birthdays.BIRD(i).DisplayType
            End If

        Next


        'recreate list from longest date to shortest date
        For i = 1 To n
            i_Longest = 0
            'Find Longest Time
            For k = 1 To n  'compare to that number of present items
                If CInt(a_Days2(k)) >= i_Longest Then      'THIS IF STATEMENT SETS DIRECTION OF SORT
                    i_Longest = CInt(a_Days2(k))
                    i_Position = k
                End If
            Next

            'Load Longest Values to list
            Me.MSFlexgrid.Rows += 1
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 1, a_Name2(i_Position))
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 2, a_Date2(i_Position))
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 3, CalculateAge(CInt(a_Year2(i_Position)), CInt(a_Month2(i_Position)), CInt(a_Day2(i_Position)), a_AD2(i_Position), CInt(SystemYear()), CInt(SystemMonth(False)), CInt(SystemDay()), True))
            ' Upcoming birthdays show a minus sign, e.g. -5 for five days away, and today shows
            ' -0.
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 4, "-" & i_Longest)

            ' Future birthdays get a misty rose row and today's get a gray row with white text.
            ' Display type "B" makes the row bold, and "BH" also adds red.
            If CDbl(a_Days2(i_Position)) > 0 Then
                For n2 = 1 To Me.MSFlexgrid.Cols - 1


                    'Try to use MSflexGrid bold options
                    With MSFlexgrid
                        .FillStyle = FillStyleSettings.flexFillRepeat
                        .Row = .Rows - 1
                        .Col = n2
                        .CellForeColor = Color.Black
                        .CellBackColor = Color.MistyRose

                        If a_Bold2(i_Position) = "B" Then
                            .CellFontBold = True

                        ElseIf a_Bold2(i_Position) = "BH" Then

                            .CellFontBold = True
                            .CellBackColor = Color.Red
                            .CellForeColor = Color.White

                        End If
                    End With
                Next
            Else
                For n2 = 1 To Me.MSFlexgrid.Cols - 1

                    'Try to use MSflexGrid bold options
                    With MSFlexgrid
                        .FillStyle = FillStyleSettings.flexFillRepeat
                        .Row = .Rows - 1
                        .Col = n2
                        .CellForeColor = Color.White
                        .CellBackColor = Color.Gray

                        If a_Bold2(i_Position) = "B" Then
                            .CellFontBold = True

                        ElseIf a_Bold2(i_Position) = "BH" Then

                            .CellFontBold = True
                            .CellForeColor = Color.Red

                        End If
                    End With
                Next

            End If
            a_Days2(i_Position) = "-1"       'reset item in list so same item not chosen again

        Next

        'recreate list from shortest date to longest date
        For i = 1 To j
            i_Shortest2 = 999
            'Find Shortest Time (value closest to today
            For k = 1 To j  'compare to that number of present items
                If CInt(a_Days(k)) < i_Shortest2 Then
                    i_Shortest2 = CInt(a_Days(k))
                    i_Position2 = k
                End If
            Next

            'Load Shortest Values to list
            Me.MSFlexgrid.Rows += 1
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 1, a_Name(i_Position2))
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 2, a_Date(i_Position2))
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 3, CalculateAge(CInt(a_Year(i_Position2)), CInt(a_Month(i_Position2)), CInt(a_Day(i_Position2)), a_AD(i_Position2), CInt(SystemYear()), CInt(SystemMonth(False)), CInt(SystemDay()), True))
            ' Passed birthdays show a plus sign with the days since, e.g. +5.
            Me.MSFlexgrid.set_TextMatrix(Me.MSFlexgrid.Rows - 1, 4, "+" & i_Shortest2)


            'After Loading then try to Bold value
            If CDbl(a_Days(i_Position2)) < 999 Then
                For n2 = 1 To Me.MSFlexgrid.Cols - 1

                    'Try to use MSflexGrid bold options
                    With MSFlexgrid
                        .FillStyle = FillStyleSettings.flexFillRepeat
                        .Row = .Rows - 1
                        .Col = n2
                        .CellForeColor = Color.Black
                        .CellBackColor = Color.LightBlue

                        If a_Bold(i_Position2) = "B" Then
                            .CellFontBold = True

                        ElseIf a_Bold(i_Position2) = "BH" Then

                            .CellFontBold = True
                            .CellBackColor = Color.Red
                            .CellForeColor = Color.White

                        End If
                    End With
                Next
            End If
            a_Days(i_Position2) = "999"       'reset item in list so same item not chosen again
        Next


    End Sub

    Private Sub cboDays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDays.SelectedIndexChanged
        CheckBirthdayForList()
    End Sub

    ''' <summary>
    ''' Finds the profile by the same name text the grid shows, organization or first plus last
    ''' name. The first match wins because of Exit For, so profiles sharing a name always load the
    ''' earliest one.
    ''' </summary>
    Private Sub MSFlexgrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSFlexgrid.ClickEvent

        'Get selected name from column 1 of msflexgrid
        Dim s_Name As String = Me.MSFlexgrid.get_TextMatrix(Me.MSFlexgrid.RowSel, 1)

        Dim m As Double
        Dim s_Result As String

        For m = 1 To Birthdays.BIR_DIAG.UBound
            'compare the names
            If Birthdays.BIRD(m).Name_Organization = s_Name Or Birthdays.BIRD(m).Name_First & " " & Birthdays.BIRD(m).Name_Last = s_Name Then

                ' The month is set before the day because the month handler refills the day list,
                ' so the day must be a valid entry for that month.
                cboMonth_1.SelectedIndex = CInt(Birthdays.BIRD(m).DateMonth_Number - 1)
                cboDay_1.Text = Birthdays.BIRD(m).DateDay
                cboYear_1.Text = Birthdays.BIRD(m).DateYear
                cbo_AD_1.Text = Birthdays.BIRD(m).DateAD

                '-------------------------
                s_Result = CalculateAge(CInt(cboYear_1.Text), cboMonth_1.SelectedIndex + 1, CInt(cboDay_1.Text), cbo_AD_1.Text, CInt(cboYear_2.Text), cboMonth_2.SelectedIndex + 1, CInt(cboDay_2.Text), False)

                txtDisplay.Text = String.Empty

                If s_Result = "-1" Then
                    MsgBox("Unable to calculate date of birth fields must be less than today's date!", MsgBoxStyle.Critical, "Date Error!")
                    Exit Sub
                Else
                    txtDisplay.Text = s_Result
                End If


                Exit For
            End If
        Next m

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click


        ' Setting month index 0 fires the month handler unless it was already 0, which refills the
        ' day list for January before the day is set.
        cboMonth_1.SelectedIndex = 0
        cboDay_1.Text = "1"
        cboYear_1.Text = SystemYear()
        cbo_AD_1.Text = "AD"
        txtDisplay.Text = ""

    End Sub

    Private Sub lblAbout_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAbout.LinkClicked

        Dim o_Frm As New frmAbout
        o_Frm.ShowDialog()

    End Sub

    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        _Open("http://www.jalveto.com")
    End Sub

    ''' <summary>
    ''' On each tick the title shows the seconds left, i_Total minus the ticks so far. With
    ''' gi_TrialSeconds = 30, i_Total is 31, and the 31st tick shows 0 seconds and shuts the form.
    ''' </summary>
    Private Sub TimedVersion_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimedVersion.Tick

        i_TimedSeconds = i_TimedSeconds + 1

        Dim i_Total As Integer = mTrialVersion.gi_TrialSeconds + 1
        Dim i_Remain As Integer = i_Total - i_TimedSeconds
        Dim sText As String = "Age CalcMaster PRO by Jalveto [Timed Version " & i_Remain & " seconds]"

        If i_TimedSeconds < i_Total + 1 Then Me.Text = sText

        If i_TimedSeconds >= (mTrialVersion.gi_TrialSeconds + 1) Then
            ' The timer is stopped before calling the closing handler, so that handler neither
            ' cancels nor touches the Nothing argument.
            TimedVersion.Enabled = False

            frmMain_FormClosing(sender, Nothing)
            ' Dispose raises no closing events, so the preferences are saved here.
            frmMain_Closing(sender, Nothing)


            ' Set before Dispose so a profile dialog returning afterwards does not rebuild the
            ' disposed grid.
            b_Dispose = True
            Me.Dispose()

        End If

    End Sub

#End Region

End Class
