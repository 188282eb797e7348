Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program as a user does (clicks, a running message loop, answers to its modal
' dialogs), and sets up the state that a start from a fresh install, or a profiles file, gives.
Friend Module UI

    Sub Pump(ByVal ms As Integer)
        Dim t = Stopwatch.StartNew()
        Do While t.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Sub Click(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Sub ClickGridRow(ByVal grid As DataGridView, ByVal row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(grid, {New DataGridViewCellEventArgs(1, row - 1)})
    End Sub

    ''' <summary>
    ''' Runs an action that opens a modal dialog, answers the dialog (OK through its accept button,
    ''' which a file dialog needs), and returns its caption.
    ''' </summary>
    Function Answer(ByVal action As Action, ByVal result As DialogResult) As String
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If Not before.Contains(f) Then
                                           timer.Stop()
                                           caption = f.Text
                                           If result = DialogResult.OK AndAlso f.AcceptButton IsNot Nothing Then
                                               f.AcceptButton.PerformClick()
                                           Else
                                               f.DialogResult = result
                                           End If
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        Return caption
    End Function

    ''' <summary>
    ''' Runs Sub Main as a user starts the program; each window it opens is handed to answer once,
    ''' which clicks or closes it. Returns the names of the windows, in order.
    ''' </summary>
    Function Start(ByVal answer As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Visible AndAlso Not seen.Contains(f) Then
                                           seen.Add(f)
                                           answer(f)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        mDefaultMain.Main()
        timer.Stop()
        Return seen.Select(Function(f) f.Name).ToList()
    End Function

    Private s_OpenerLog As String

    ''' <summary>
    ''' Runs an action and returns what it handed to the desktop's opener, through a recording
    ''' xdg-open put first on PATH.
    ''' </summary>
    Function Opened(ByVal action As Action) As String
        If s_OpenerLog Is Nothing Then
            Dim dir = NewFolder()
            s_OpenerLog = dir & "opened.log"
            File.WriteAllText(dir & "xdg-open", "#!/bin/sh" & vbLf & "printf '%s\n' ""$1"" > '" & s_OpenerLog & ".part'" & vbLf &
                              "mv '" & s_OpenerLog & ".part' '" & s_OpenerLog & "'" & vbLf)
            Process.Start("chmod", "+x " & dir & "xdg-open").WaitForExit()
            Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        File.Delete(s_OpenerLog)
        action()
        Dim t = Stopwatch.StartNew()
        Do Until File.Exists(s_OpenerLog) OrElse t.ElapsedMilliseconds > 5000
            Threading.Thread.Sleep(20)
        Loop
        Return File.ReadAllText(s_OpenerLog).TrimEnd()
    End Function

    ''' <summary>
    ''' The list index of a month whose length differs from the current month's.
    ''' </summary>
    Function OtherLengthMonth() As Integer
        Return If(Today.Month = 2, 3, 1)
    End Function

    Function NewFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' The settings and the trial's marker file of a machine that never ran the program.
    ''' </summary>
    Sub FreshInstall()
        Try
            DeleteSetting("Jalveto")
        Catch ex As ArgumentException
        End Try
        File.Delete("C:\WINDOWS\system32\acalc.ini")
        gb_TimedVersion = False
    End Sub

    ''' <summary>
    ''' Points the program's folder and profiles file at a new empty folder, with no profiles.
    ''' </summary>
    Function NewDataFolder() As String
        Dim dir = NewFolder()
        PROGRAM.Directory = dir
        BIR_DIAG.File_01 = dir & "Birthdays.dat"
        BIR_DIAG.UBound = 0
        Return dir
    End Function

    Sub AddProfile(ByVal s_First As String, ByVal s_Last As String, ByVal i_Month As Integer, ByVal i_Day As Integer,
                   ByVal i_Year As Integer, ByVal s_DisplayType As String)
        BIR_DIAG.UBound += 1
        With BIRD(BIR_DIAG.UBound)
            .Name_First = s_First
            .Name_Last = s_Last
            .Name_IO = "I"
            .DateMonth_Number = CStr(i_Month)
            .DateDay = CStr(i_Day)
            .DateYear = CStr(i_Year)
            .DateAD = "AD"
            .DisplayType = s_DisplayType
            .Display = "I | " & s_First & " " & s_Last
        End With
    End Sub

End Module
