' A form for computing the time between a birth date and a second date, each picked from month,
' day, year and era combo boxes. Load fills the lists, sets the second date to today's system date
' and restores the birth date from the settings that Closing saves. The b_FormLoading flag stops
' the month handlers from rebuilding day lists while Load assigns values. Changing a month
' rebuilds its day list and clamps the chosen day. The calculate button passes both dates to
' mGlobals.CalculateAge and shows the result or an error box.
Imports System.ComponentModel

Public Class frmMain_Basic

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim b_Dispose As Boolean
    ''' <summary>
    ''' True only while Load runs, so the two month handlers skip their day-list rebuild.
    ''' </summary>
    Dim b_FormLoading As Boolean
    Private Sub frmMain_Basic_FormClosing(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If b_Dispose Then

        Else

        End If

    End Sub

    Private Sub frmMain_Basic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' This must be set before any month index is assigned so both month handlers skip their
        ' rebuild; the birth month's day list is rebuilt below once it is restored.
        b_FormLoading = True
        'Populate months combo with names
        With Me.cboMonth_1
            .Items.Add("01 | January")
            .Items.Add("02 | February")
            .Items.Add("03 | March")
            .Items.Add("04 | April")
            .Items.Add("05 | May")
            .Items.Add("06 | June")
            .Items.Add("07 | July")
            .Items.Add("08 | August")
            .Items.Add("09 | September")
            .Items.Add("10 | October")
            .Items.Add("11 | November")
            .Items.Add("12 | December")
        End With

        With Me.cboMonth_2
            .Items.Add("01 | January")
            .Items.Add("02 | February")
            .Items.Add("03 | March")
            .Items.Add("04 | April")
            .Items.Add("05 | May")
            .Items.Add("06 | June")
            .Items.Add("07 | July")
            .Items.Add("08 | August")
            .Items.Add("09 | September")
            .Items.Add("10 | October")
            .Items.Add("11 | November")
            .Items.Add("12 | December")
        End With

        With Me.cbo_AD_1
            .Items.Add("AD")
            .Items.Add("BC")
        End With
        With Me.cbo_AD_2
            .Items.Add("AD")
            .Items.Add("BC")
        End With

        ' Both day lists start sized to the current system month; they are rebuilt whenever a
        ' month changes.
        mCombobox.PopulateWithNumerics(Me.cboDay_1, 1, CInt(mDateTime.DaysInMonth(mDateTime.SystemMonth(False))), True)
        mCombobox.PopulateWithNumerics(Me.cboDay_2, 1, CInt(mDateTime.DaysInMonth(mDateTime.SystemMonth(False))), True)

        ' Years run from 0 to 9999; the era is picked separately in the AD/BC combos.
        mCombobox.PopulateWithNumerics(Me.cboYear_1, 0, 9999, True)
        mCombobox.PopulateWithNumerics(Me.cboYear_2, 0, 9999, True)

        'Set form defaults
        Me.cboMonth_2.SelectedIndex = CInt(mDateTime.SystemMonth(False)) - 1
        Me.cboDay_2.Text = mDateTime.SystemDay()
        Me.cboYear_2.Text = mDateTime.SystemYear()
        Me.cbo_AD_2.Text = "AD"


        ' The stored value is the birth month's list index as written on close, with 0 for January
        ' as the default.
        Me.cboMonth_1.SelectedIndex = CInt(GetSetting("Jalveto", "AgeCalcMaster", "cboMonth_1", "0"))
        ' The day list is rebuilt for the restored month, so the saved day below is found in it.
        Me.cboDay_1.Items.Clear()
        mCombobox.PopulateWithNumerics(Me.cboDay_1, 1, CInt(mDateTime.DaysInMonth(Me.cboMonth_1.SelectedIndex + 1)), True)
        Me.cboDay_1.Text = GetSetting("Jalveto", "AgeCalcMaster", "cboDay_1", "1")
        Me.cboYear_1.Text = GetSetting("Jalveto", "AgeCalcMaster", "cboYear_1", mDateTime.SystemYear())
        Me.cbo_AD_1.Text = GetSetting("Jalveto", "AgeCalcMaster", "cbo_AD_1", "AD")

        ' These fallbacks cover stored values that leave a field blank or unselected, such as a
        ' saved index of -1.
        If Me.cboMonth_1.SelectedIndex = -1 Then Me.cboMonth_1.SelectedIndex = 0
        If Me.cboDay_1.Text = "" Then Me.cboDay_1.Text = "1"
        If Me.cboYear_1.Text = "" Then Me.cboYear_1.Text = mDateTime.SystemYear()
        If Me.cbo_AD_1.Text = "" Then Me.cbo_AD_1.Text = "AD"

        ' From here on, the month handlers rebuild the day lists when the user changes a month.
        b_FormLoading = False
    End Sub

    Private Sub btnCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculator.Click
        On Error GoTo ErrorHandler
        ' Months are passed as 1 to 12 from the list index. The second date's era is not passed,
        ' since its handler keeps it at AD. CInt on non-numeric or empty text raises an error and
        ' jumps to ErrorHandler.
        Dim s As String = mGlobals.CalculateAge(CInt(Me.cboYear_1.Text), Me.cboMonth_1.SelectedIndex + 1, CInt(Me.cboDay_1.Text), Me.cbo_AD_1.Text, CInt(Me.cboYear_2.Text), Me.cboMonth_2.SelectedIndex + 1, CInt(Me.cboDay_2.Text), False)
        ' The output is cleared first, so a failed calculation leaves no earlier result showing.
        Me.txtDisplay.Text = ""
        ' A result of "-1" falls through to ErrorHandler, so it shows the same message as a
        ' conversion error.
        If s <> "-1" Then Me.txtDisplay.Text = s : Exit Sub
ErrorHandler:
        MsgBox("Unable to calculate date of birth fields must be less than today's date!", _
               MsgBoxStyle.Critical, _
               "Date Error!")
    End Sub

    ''' <summary>
    ''' Fills both dates with fixed values. Each month index is set before its day, so the month
    ''' handler rebuilds the day list before the day text is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.cboMonth_1.SelectedIndex = 8
        Me.cboDay_1.Text = "31"
        Me.cboYear_1.Text = "1975"
        Me.cbo_AD_1.Text = "AD"
        Me.cboMonth_2.SelectedIndex = 2
        Me.cboDay_2.Text = "28"
        Me.cboYear_2.Text = "2008"
        Me.cbo_AD_2.Text = "AD"
    End Sub

    Private Sub cboMonth_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth_1.SelectedIndexChanged
        ' Load sets the month index, which fires this handler. The flag skips the rebuild while
        ' saved values are being applied; Load rebuilds the birth day list itself.
        If Me.b_FormLoading = True Then Exit Sub

        ' This relies on the day list holding 1, 2, 3... in order, so index + 1 is the day. A
        ' typed day that was never picked has index -1 and gives 0.
        Dim i_Day As Integer = Me.cboDay_1.SelectedIndex + 1
        Dim i_NewMonth As Integer = Me.cboMonth_1.SelectedIndex + 1
        Dim i_MaxDays As Integer = CInt(mDateTime.DaysInMonth(Me.cboMonth_1.SelectedIndex + 1))
        Me.cboDay_1.Items.Clear()
        mCombobox.PopulateWithNumerics(Me.cboDay_1, 1, CInt(mDateTime.DaysInMonth(i_NewMonth)), True)

        ' Example: day 31 is chosen and the month changes to one with 30 days, so i_MaxDays is 30
        ' and the day becomes "30".
        If i_Day > i_MaxDays Then
            Me.cboDay_1.Text = CStr(i_MaxDays)
        Else
            Me.cboDay_1.Text = CStr(i_Day)
        End If
    End Sub

    Private Sub cboMonth_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth_2.SelectedIndexChanged
        If Me.b_FormLoading = True Then Exit Sub

        ' Unlike the birth-date handler, this reads the day from its text, so a typed day is kept.
        ' Non-numeric text makes CInt raise an error here.
        Dim i_Day As Integer = CInt(Me.cboDay_2.Text)
        Dim i_NewMonth As Integer = Me.cboMonth_2.SelectedIndex + 1
        Dim i_MaxDays As Integer = CInt(mDateTime.DaysInMonth(Me.cboMonth_2.SelectedIndex + 1))
        Me.cboDay_2.Items.Clear()
        mCombobox.PopulateWithNumerics(Me.cboDay_2, 1, CInt(mDateTime.DaysInMonth(i_NewMonth)), True)

        If i_Day > i_MaxDays Then
            Me.cboDay_2.Text = CStr(i_MaxDays)
        Else
            Me.cboDay_2.Text = CStr(i_Day)
        End If
    End Sub
    Private Sub frmMain_Basic_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                Handles MyBase.Closing
        ' Only the birth date is saved; the second date is reset to today on every Load.
        SaveSetting("Jalveto", "AgeCalcMaster", "cboMonth_1", CStr(Me.cboMonth_1.SelectedIndex))
        SaveSetting("Jalveto", "AgeCalcMaster", "cboDay_1", Me.cboDay_1.Text)
        SaveSetting("Jalveto", "AgeCalcMaster", "cboYear_1", Me.cboYear_1.Text)
        SaveSetting("Jalveto", "AgeCalcMaster", "cbo_AD_1", Me.cbo_AD_1.Text)
    End Sub
    Private Sub cbo_AD_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_AD_1.SelectedIndexChanged
        'Sets the value of cboYear to 1 when the era switches to BC and the year is 0
        If Me.cbo_AD_1.Text = "BC" And Me.cboYear_1.Text = "0" Then Me.cboYear_1.Text = "1"
    End Sub
    Private Sub cbo_AD_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_AD_2.SelectedIndexChanged
        'The second date is always AD
        If Me.cbo_AD_2.Text = "BC" Then Me.cbo_AD_2.Text = "AD"
    End Sub
    Private Sub lblAbout_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAbout.LinkClicked
        ' Shown modally, so the main form waits until the About form closes.
        Dim frmNew As New frmAbout
        frmNew.ShowDialog()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' If the month index was not already 0, setting it rebuilds the day list for January
        ' through the month handler. Only the birth date and the output are reset.
        Me.cboMonth_1.SelectedIndex = 0
        Me.cboDay_1.Text = "1"
        Me.cboYear_1.Text = mDateTime.SystemYear()
        Me.cbo_AD_1.Text = "AD"
        Me.txtDisplay.Text = ""
    End Sub
    Private Sub lblPRO_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPRO.LinkClicked
        mBrowser._Open("http://agecalculator.jalveto.com")
    End Sub
End Class
