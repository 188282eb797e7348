Module mGlobals

    ' The program's choices: set at the start (timed) and by frmSpl_Trial (PRO or free).
    Public gb_TimedVersion As Boolean
    Public gb_UserChoseToUsePRO As Boolean
    Public gb_UserChoseToUseFree As Boolean

    ''' <summary>
    ''' The age from the birth date to the second date, which is always AD: "Years: 36, Months: 9,
    ''' Days: 1", or the whole years alone when b_YearsOnly. Returns "-1" when the birth date comes
    ''' after the second date.
    ''' </summary>
    Public Function CalculateAge(ByVal i_Year As Integer, ByVal i_Month As Integer, ByVal i_Day As Integer, _
                                 ByVal s_AD As String, ByVal i_Year2 As Integer, ByVal i_Month2 As Integer, _
                                 ByVal i_Day2 As Integer, ByVal b_YearsOnly As Boolean) As String

        ' There is no year 0: 1 BC counts as year 0 and 10 BC as year -9.
        If s_AD = "BC" Then i_Year = 1 - i_Year

        Dim i_Years As Integer = i_Year2 - i_Year
        Dim i_Months As Integer = i_Month2 - i_Month
        Dim i_Days As Integer = i_Day2 - i_Day
        Dim i_Borrow As Integer = i_Month2

        ' Missing days are borrowed from the months before the second date's month.
        Do While i_Days < 0
            i_Borrow = If(i_Borrow = 1, 12, i_Borrow - 1)
            i_Days += CInt(DaysInMonth(i_Borrow))
            i_Months -= 1
        Loop
        If i_Months < 0 Then
            i_Months += 12
            i_Years -= 1
        End If

        If i_Years < 0 Then Return "-1"
        If b_YearsOnly Then Return CStr(i_Years)
        Return "Years: " & i_Years & ", Months: " & i_Months & ", Days: " & i_Days

    End Function

End Module
