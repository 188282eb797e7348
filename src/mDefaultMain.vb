Module mDefaultMain

    Structure ProgramInfo
        ''' <summary>The program's folder, ending in a separator.</summary>
        Dim Directory As String
        ''' <summary>Nine digits, made on the first start and kept in the settings.</summary>
        Dim IDNumber As String
    End Structure

    Public PROGRAM As ProgramInfo

    ''' <summary>
    ''' The nine-digit serial that belongs to PROGRAM.IDNumber, worked out from it at run time.
    ''' </summary>
    Public ReadOnly Property RunTimeSerialKeyNumber() As String
        Get
            Return CStr((CLng(PROGRAM.IDNumber) * 7919 + 104729) Mod 900000000 + 100000000)
        End Get
    End Property

    Public Sub Main()

        PROGRAM.Directory = AppDomain.CurrentDomain.BaseDirectory
        PROGRAM.IDNumber = GetSetting("Jalveto", "AgeCalcMaster", "IDNumber", "")
        If PROGRAM.IDNumber = "" Then
            PROGRAM.IDNumber = CStr(New Random().Next(100000000, 1000000000))
            SaveSetting("Jalveto", "AgeCalcMaster", "IDNumber", PROGRAM.IDNumber)
        End If

        BIR_DIAG.File_01 = PROGRAM.Directory & "Birthdays.dat"
        BIR_DIAG.FileBackup = PROGRAM.Directory & "Birthdays.bak"
        LoadData()

        If GetSetting("Jalveto", "AgeCalcMaster", "Godget", "") = RunTimeSerialKeyNumber Then
            Dim o_Splash As New frmSpl_Pro
            o_Splash.ShowDialog()
            Application.Run(New frmMain)
        ElseIf mTrialVersion.UseTrialVersion() Then
            StartTrial()
        ElseIf mTrialVersion.UseTimedVersion() Then
            gb_TimedVersion = True
            StartTrial()
        Else
            Dim o_Splash As New frmSpl_Basic
            o_Splash.ShowDialog()
            Application.Run(New frmMain_Basic)
        End If

    End Sub

    ''' <summary>
    ''' frmSpl_Trial lets the user choose the PRO or the free version; its purchase links end the
    ''' program themselves.
    ''' </summary>
    Private Sub StartTrial()
        Dim o_Splash As New frmSpl_Trial
        o_Splash.ShowDialog()
        If gb_UserChoseToUsePRO Then
            Application.Run(New frmMain)
        ElseIf gb_UserChoseToUseFree Then
            Application.Run(New frmMain_Basic)
        End If
    End Sub

End Module
