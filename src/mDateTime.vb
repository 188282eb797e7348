''' <summary>
''' Date and time helpers that read the system clock through DateTime.Today and TimeString and cut
''' the resulting text apart by character, together with month-name tables, a 12-to-24 hour
''' converter, fixed month lengths and a day counter between two date strings. SystemMonth,
''' SystemDay and SystemYear turn Today into text and look for "/" separators, so they assume that
''' text puts the month first, then the day, then the year. The time helpers take fixed positions
''' from TimeString's 24-hour "HH:mm:ss" form. SystemMonth can pass its month number to
''' Month_NumericToAlpha, and no routine keeps state between calls.
''' </summary>
Module mDateTime

    Public Function SystemDate() As String
        ' Today is a Date converted implicitly to String, so the layout follows the current
        ' culture's date format.
        SystemDate = DateTime.Today
    End Function

    Public Function SystemMonth(Optional ByVal ReturnAsName As Boolean = False) As String
        Dim i As Integer
        Dim TempMonth As String
        i = 1

        ' Collects every character before the first "/", or the whole text when there is none; for
        ' "3/25/2020" that is "3". Mid past the end returns an empty string, so the unshortened
        ' And is harmless.
        Do While Mid(DateTime.Today, i, 1) <> "/" And i <= Len(DateTime.Today)
            TempMonth = TempMonth & Mid(DateTime.Today, i, 1)
            i = i + 1
        Loop

        If ReturnAsName = False Then
            SystemMonth = TempMonth
        Else
            ' CInt raises an error when the collected text is not a number, such as when Today's
            ' text has no "/".
            SystemMonth = Month_NumericToAlpha(CInt(TempMonth))
        End If

    End Function

    ''' <summary>
    ''' The parameter is untyped, so it is an Object; anything other than the twelve English names
    ''' gives -1.
    ''' </summary>
    Public Function Month_AlphaToNumeric(ByVal s_Month) As Integer
        Select Case s_Month
            Case "January"
                Return 1
            Case "February"
                Return 2
            Case "March"
                Return 3
            Case "April"
                Return 4
            Case "May"
                Return 5
            Case "June"
                Return 6
            Case "July"
                Return 7
            Case "August"
                Return 8
            Case "September"
                Return 9
            Case "October"
                Return 10
            Case "November"
                Return 11
            Case "December"
                Return 12
            Case Else
                Return -1
        End Select
    End Function

    ''' <summary>
    ''' A value outside 1 to 12 matches no case and returns the String default, Nothing.
    ''' </summary>
    Public Function Month_NumericToAlpha(ByVal i_Month As Integer) As String
        Select Case i_Month
            Case 1
                Month_NumericToAlpha = "January"
            Case 2
                Month_NumericToAlpha = "February"
            Case 3
                Month_NumericToAlpha = "March"
            Case 4
                Month_NumericToAlpha = "April"
            Case 5
                Month_NumericToAlpha = "May"
            Case 6
                Month_NumericToAlpha = "June"
            Case 7
                Month_NumericToAlpha = "July"
            Case 8
                Month_NumericToAlpha = "August"
            Case 9
                Month_NumericToAlpha = "September"
            Case 10
                Month_NumericToAlpha = "October"
            Case 11
                Month_NumericToAlpha = "November"
            Case 12
                Month_NumericToAlpha = "December"
        End Select
    End Function

    Public Function SystemTime() As String
        SystemTime = TimeString
    End Function

    Public Function Time_StandardToMilitary(ByVal iHour As Integer, ByVal sAM_or_PM As String) As Integer
        Dim AmOrPm As String

        ' Only the first letter of the suffix counts after upper-casing, so "pm", "P.M." and "Pm"
        ' all act as P. For example 12 A gives 0, 3 P gives 15, 12 P stays 12, and a suffix
        ' starting with neither letter leaves the hour unchanged.
        AmOrPm = Left(UCase(sAM_or_PM), 1)

        If AmOrPm = "A" And iHour = 12 Then
            Return 0
        ElseIf AmOrPm = "P" And iHour <> 12 Then
            Return (iHour + 12)
        Else
            Return iHour
        End If
    End Function

    Public Function SystemYear() As String
        Dim i As Integer
        Dim i_SlashCount As Integer
        Dim TempYear As String

        i = 1

        ' Looks at the first 11 characters only, starting to copy after the second "/" and
        ' skipping any "#"; "3/25/2020" gives "2020". Mid past the end returns an empty string, so
        ' shorter dates are fine, and fewer than two slashes return nothing.
        For i = 1 To 11
            If i_SlashCount = 2 Then
                If Mid(DateTime.Today, i, 1) <> "#" Then
                    TempYear = TempYear & Mid(DateTime.Today, i, 1)
                End If
            Else
                If Mid(DateTime.Today, i, 1) = "/" Then
                    i_SlashCount = i_SlashCount + 1
                End If
            End If
        Next

        Return TempYear

    End Function

    ''' <summary>
    ''' No year is taken, so February gives "28" in every year; any value other than 1 to 12,
    ''' including 0 or 13, gives "31".
    ''' </summary>
    Public Function DaysInMonth(ByVal i_Month) As String
        Select Case i_Month
            Case 1
                Return "31"
            Case 2
                Return "28"
            Case 3
                Return "31"
            Case 4
                Return "30"
            Case 5
                Return "31"
            Case 6
                Return "30"
            Case 7
                Return "31"
            Case 8
                Return "31"
            Case 9
                Return "30"
            Case 10
                Return "31"
            Case 11
                Return "30"
            Case 12
                Return "31"
            Case Else
                Return "31"
        End Select
    End Function

    Public Function SystemTime_Hour(Optional ByVal b_MilitaryTime As Boolean = True) As String
        Dim i_Hour As String

        i_Hour = TimeString

        ' The first two characters of TimeString are the 24-hour hour with a leading zero, for
        ' example "09" or "15".
        SystemTime_Hour = Left(i_Hour, 2)

        ' In 24-hour mode the two-character text is returned as it is, leading zero included.
        If b_MilitaryTime = True Then
            Exit Function
        ElseIf CInt(SystemTime_Hour) > 12 Then
            SystemTime_Hour = SystemTime_Hour - 12
        ElseIf CInt(SystemTime_Hour) = 0 Then
            SystemTime_Hour = 12
        End If

    End Function

    Public Function SystemTime_Minute() As String
        Dim i_Minute As String

        i_Minute = TimeString

        ' Characters 4 and 5 of "HH:mm:ss" are the minutes.
        SystemTime_Minute = Mid(i_Minute, 4, 2)

    End Function

    Public Function SystemTime_Second() As String
        Dim i_Second As String

        i_Second = TimeString

        ' The last two characters of "HH:mm:ss" are the seconds.
        SystemTime_Second = Right(i_Second, 2)

    End Function

    Public Function SystemTime_AMPM(Optional format_AMPM_AP_ampm_ap As String = "AMPM") As String
        Dim i_Hour As String

        i_Hour = Left(TimeString, 2)

        ' The hour text is compared with the number 11 by numeric conversion, so "12" through "23"
        ' give PM and "00" through "11" give AM. An unrecognised format string falls back to
        ' upper-case "PM" or "AM".
        If i_Hour > 11 Then
            Select Case format_AMPM_AP_ampm_ap
                Case "AMPM"
                    Return "PM"
                Case "AP"
                    Return "P"
                Case "ampm"
                    Return "pm"
                Case "ap"
                    Return "p"
                Case Else
                    Return "PM"
            End Select
        Else
            Select Case format_AMPM_AP_ampm_ap
                Case "AMPM"
                    Return "AM"
                Case "AP"
                    Return "A"
                Case "ampm"
                    Return "am"
                Case "ap"
                    Return "a"
                Case Else
                    Return "AM"
            End Select
        End If
    End Function

    Public Function DayName() As String
        ' Weekday numbers today's day and WeekdayName turns that number into a name in the current
        ' culture.
        DayName = (WeekdayName(Weekday(Today)))
    End Function

    Public Function SystemDay() As String
        Dim i As Integer
        Dim b_PastFirstSlash As Boolean
        Dim TempDay As String

        i = 1
        ' Copies the characters between the first and second "/", so "3/25/2020" gives "25". With
        ' a single slash everything after it is kept, and with none the result is empty.
        Do While i <= Len(DateTime.Today)
            If Mid(DateTime.Today, i, 1) = "/" Then
                If b_PastFirstSlash = True Then
                    Exit Do
                Else
                    b_PastFirstSlash = True
                End If
            ElseIf b_PastFirstSlash = True Then
                TempDay = TempDay & Mid(DateTime.Today, i, 1)
            End If
            i = i + 1
        Loop

        SystemDay = TempDay

    End Function

    ''' <summary>
    ''' Each date, "M/d/yyyy", is cut at its first space, so any time part is dropped, and then
    ''' split on "/" into month, day and year. Returns -1 when the checks below reject the pair.
    ''' </summary>
    Public Function DaysApart(ByVal OldDate As String, ByVal PresentDate As String) As Integer
        Dim i As Integer
        Dim k As Integer
        Dim sOldDate As String
        Dim OldDay As Integer
        Dim OldMonth As Integer
        Dim OldYear As Integer
        sOldDate = String.Empty
        OldDay = 0
        OldMonth = 0
        OldYear = 0
        Dim sPresentDate As String
        Dim CurrentDay As Integer
        Dim CurrentMonth As Integer
        Dim CurrentYear As Integer
        sPresentDate = String.Empty
        CurrentDay = 0
        CurrentMonth = 0
        CurrentYear = 0
        Dim sTemp As String
        sTemp = String.Empty

        ' Cutting at the first space lets a value such as "3/10/2020 4:00:00 PM" be read as its
        ' date alone.
        OldDate = Trim(OldDate)
        For i = 1 To Len(OldDate)
            If Mid(OldDate, i, 1) = " " Then Exit For
            sOldDate = sOldDate & Mid(OldDate, i, 1)
        Next i

        PresentDate = Trim(PresentDate)
        For i = 1 To Len(PresentDate)
            If Mid(PresentDate, i, 1) = " " Then Exit For
            sPresentDate = sPresentDate & Mid(PresentDate, i, 1)
        Next i

        k = 0
        ' Each character is added to sTemp and the whole part so far is converted again, so "12"
        ' first sets 1 and then 12. A fourth part after a third "/" matches no case and is
        ' ignored, and a non-digit character makes the implicit conversion raise an error.
        For i = 1 To Len(sOldDate)
            If Mid(sOldDate, i, 1) = "/" Then
                k = k + 1
                sTemp = String.Empty
            Else
                sTemp = sTemp & Mid(sOldDate, i, 1)
                Select Case k
                    Case 0
                        OldMonth = sTemp
                    Case 1
                        OldDay = sTemp
                    Case 2
                        OldYear = sTemp
                End Select
            End If
        Next i

        k = 0
        sTemp = String.Empty

        For i = 1 To Len(sPresentDate)
            If Mid(sPresentDate, i, 1) = "/" Then
                k = k + 1
                sTemp = String.Empty
            Else
                sTemp = sTemp & Mid(sPresentDate, i, 1)
                Select Case k
                    Case 0
                        CurrentMonth = sTemp
                    Case 1
                        CurrentDay = sTemp
                    Case 2
                        CurrentYear = sTemp
                End Select
            End If
        Next i

        ' A missing part of the old date, or an old date later than the present one, gives -1.
        ' Equal dates pass and later give 0, and a present date with missing parts is not checked
        ' here.
        If (OldDay = 0) Or (OldMonth = 0) Or (OldYear = 0) Then
            Return -1
        ElseIf OldYear > CurrentYear Then
            Return -1
        ElseIf (OldYear = CurrentYear) And (OldMonth > CurrentMonth) Then
            Return -1
        ElseIf (OldYear = CurrentYear) And (OldMonth = CurrentMonth) And (OldDay > CurrentDay) Then
            Return -1
        End If

        Dim i_Month As Integer
        Dim i_FirstMonth As Integer
        Dim i_Year As Integer
        Dim iTotalDays As Integer
        Dim bRunningTotal As Boolean
        Dim bFirstRun As Boolean

        ' Counting starts at the old date's month. After the first year, i_FirstMonth is reset
        ' to 1, so later years start in January.
        i_FirstMonth = OldMonth
        bFirstRun = True

        ' Across a year boundary, "12/30/2019" to "1/2/2020" counts 31 - 30 = 1 for December, then
        ' reaches January 2020 as the present month and adds 2, giving 3.
        For i_Year = OldYear To CurrentYear
            For i_Month = i_FirstMonth To 12
                bRunningTotal = False
                If i_Year = CurrentYear Then
                    ' Reaching the present month ends the count. The present day is added, or
                    ' only the difference when both dates share the month and the year. For
                    ' example, "3/10/2020" to "3/25/2020" gives 25 - 10 = 15.
                    If i_Month = CurrentMonth Then
                        If (CurrentMonth = OldMonth) And (CurrentYear = OldYear) Then
                            ' Both dates fall in the same month, so only the gap between days is
                            ' added, which is 0 for equal dates.
                            iTotalDays = iTotalDays + (CurrentDay - OldDay)
                        Else
                            iTotalDays = iTotalDays + CurrentDay
                        End If
                        Return iTotalDays
                    Else
                        bRunningTotal = True
                    End If
                Else
                    bRunningTotal = True
                End If

                If bRunningTotal = True Then
                    Select Case i_Month
                        Case 1, 3, 5, 7, 8, 10, 12

                            ' The first month counts only its length minus the old day. Later
                            ' months add full lengths, with February counted as 29 in a leap
                            ' year and 28 otherwise. For example, "3/10/2020" to
                            ' "5/4/2020" gives (31 - 10) + 30 + 4 = 55.
                            If bFirstRun = False Then
                                iTotalDays = iTotalDays + 31
                            Else
                                ' On the first month the total is set rather than added to; it is
                                ' still 0 at this point, so nothing is lost.
                                iTotalDays = 31 - OldDay
                                bFirstRun = False
                            End If
                        Case 2
                            If bFirstRun = False Then
                                ' Date.DaysInMonth applies the leap-year rule for i_Year, giving
                                ' 29 or 28.
                                iTotalDays = iTotalDays + Date.DaysInMonth(i_Year, 2)
                            Else
                                iTotalDays = Date.DaysInMonth(i_Year, 2) - OldDay
                                bFirstRun = False
                            End If
                        Case 4, 6, 9, 11
                            If bFirstRun = False Then
                                iTotalDays = iTotalDays + 30
                            Else
                                iTotalDays = 30 - OldDay
                                bFirstRun = False
                            End If
                    End Select
                End If

            Next
            i_FirstMonth = 1
        Next

        ' Reached only when the present month is never met in the loop, for example a
        ' value above 12. The running total is then returned.
        Return iTotalDays
    End Function

End Module
