Module mBrowser

    ''' <summary>
    ''' Opens a web address or a file in the desktop's default program. Elsewhere than on Windows,
    ''' that is the desktop's opener, xdg-open.
    ''' </summary>
    Public Sub _Open(ByVal s_Target As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & s_Target & """")
        Else
            Process.Start(s_Target)
        End If
    End Sub

End Module
