Imports System.IO

''' <summary>
''' Runs the start-up path through Sub Main and steps the trial counters, starting from a fresh
''' install.
''' </summary>
Public Class StartTests

    <Fact>
    Sub FirstStart_WritesTheDefaultProfiles_AndTheTrialSplashOpensTheChosenWindow()
        FreshInstall()
        File.Delete(AppDomain.CurrentDomain.BaseDirectory & "Birthdays.dat")

        ' Each window is handled once, as it appears. Choosing to try opens frmMain, and closing
        ' that window lets Application.Run return.
        Dim seen = Start(Sub(f)
                             If TypeOf f Is frmSpl_Trial Then Click(DirectCast(f, frmSpl_Trial).lblTry) Else f.Close()
                         End Sub)
        Assert.Equal({"frmSpl_Trial", "frmMain"}, seen)
        ' The profiles file was deleted, so the start wrote the 178 defaults back into it.
        Assert.Equal(178, BIR_DIAG.UBound)
        Assert.Contains("I | Tom Cruise", File.ReadAllText(AppDomain.CurrentDomain.BaseDirectory & "Birthdays.dat"))

        ' A second start on the same install is still a trial, and lblBasic picks the free window.
        seen = Start(Sub(f)
                         If TypeOf f Is frmSpl_Trial Then Click(DirectCast(f, frmSpl_Trial).lblBasic) Else f.Close()
                     End Sub)
        Assert.Equal({"frmSpl_Trial", "frmMain_Basic"}, seen)
    End Sub

    <Fact>
    Sub NineteenTrialStarts_ThenFourTimedStarts_ThenTheBasicVersion()
        FreshInstall()
        NewDataFolder()
        ' Each accepted trial start leaves one fewer: the first leaves 19, the nineteenth leaves
        ' 1, and the twentieth is refused.
        For i = 19 To 1 Step -1
            Assert.True(mTrialVersion.UseTrialVersion())
            Assert.Equal(i, mTrialVersion.gi_TrialCountLeft)
            If i = 14 Then
                ' The sixth start: the full window says it is a trial.
                Using f As New frmMain
                    f.Show()
                    Assert.Contains("[Trial Version]", f.Text)
                End Using
            End If
        Next
        Assert.False(mTrialVersion.UseTrialVersion())
        ' Four timed starts follow and the fifth is refused, so Main falls through to the basic
        ' splash.
        For i = 1 To 4
            Assert.True(mTrialVersion.UseTimedVersion())
        Next
        Assert.False(mTrialVersion.UseTimedVersion())

        Dim seen = Start(Sub(f)
                             If TypeOf f Is frmSpl_Basic Then Click(DirectCast(f, frmSpl_Basic).lblBasic) Else f.Close()
                         End Sub)
        Assert.Equal({"frmSpl_Basic", "frmMain_Basic"}, seen)
    End Sub

    <Fact>
    Sub FreshFirstStarts_NeverRefuseTheTrial()
        ' About one new start count in fifty used to be drawn too high for its limit.
        For i = 1 To 300
            FreshInstall()
            Assert.True(mTrialVersion.UseTrialVersion(), "fresh start " & i)
        Next
    End Sub

    <Fact>
    Sub TimedVersion_CountsDownInTheTitle_RefusesToClose_AndClosesItself()
        NewDataFolder()
        gb_TimedVersion = True
        ' Two seconds in place of 80 keeps the test short. The Finally block restores both globals
        ' for the tests that follow.
        mTrialVersion.gi_TrialSeconds = 2
        Try
            Dim f As New frmMain
            f.Show()
            Pump(1500)
            Assert.Matches("\[Timed Version \d seconds\]", f.Text)
            ' Close is refused while time remains. The form closes itself when the count runs out
            ' and saves the changed year to the settings.
            f.Close()
            Assert.False(f.IsDisposed)
            f.cboYear_1.Text = "1977"
            Pump(3000)
            Assert.True(f.IsDisposed)
            Assert.Equal("1977", GetSetting("Jalveto", "AgeCalcMaster", "cboYear_1"))
        Finally
            gb_TimedVersion = False
            mTrialVersion.gi_TrialSeconds = 80
        End Try
    End Sub

End Class
