' Shows an upgrade panel. Choosing to purchase swaps the start links for an ID display and three
' serial boxes, then opens an order page carrying the formatted ID. The serial check runs whenever
' a box loses focus or the enter link is clicked, and it decides whether the valid or the invalid
' link is shown. Clicking the valid link saves the runtime key to the program's stored settings
' and ends the program; the invalid and close links end it at once.
Partial Public Class frmSpl_Basic

    Private blnLoadOtherForm, blnUnloadForm As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub lblBasic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblBasic.LinkClicked
        ' Closes only this form and leaves the application running, unlike the other links, which
        ' end the program.
        Me.Close()
    End Sub

    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        mBrowser._Open("http://www.jalveto.example")
    End Sub

    Private Sub lblPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPurchase.LinkClicked
        lblBasic.Visible = False
        lblLoadDisplay.Visible = False
        lblJalveto.Visible = False
        lblIDTitle.Visible = True
        lblIDNumber.Visible = True
        lblSerialTitle.Visible = True
        lblEnter.Visible = True
        txtSerial_1.Visible = True
        txtSerial_2.Visible = True
        txtSerial_3.Visible = True

        Dim strIDNumber As String = mDefaultMain.PROGRAM.IDNumber
        ' Mid is 1-based, so an ID such as 123456789 becomes 123-456-789. Characters past the
        ' ninth are dropped, and a shorter ID leaves groups empty, so 12345 gives 123-45-.
        strIDNumber = Mid(strIDNumber, 1, 3) & "-" & Mid(strIDNumber, 4, 3) & "-" & Mid(strIDNumber, 7, 3)
        lblIDNumber.Text = strIDNumber
        lblClose.Visible = True
        lblPurchase.Visible = False
        ' The order page receives the hyphenated ID, not the raw one.
        mBrowser._Open("http://agecalculator.jalveto.example/order.asp?ID=" & strIDNumber)
    End Sub

    Private Sub lblEnter_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEnter.LinkClicked
        CheckSerialKeyNumber()
    End Sub

    Private Sub CheckSerialKeyNumber()
        ' The boxes are joined without separators, so only the total length counts: a split such
        ' as 1234, 56 and 789 still passes.
        Dim strSerialNumber As String = txtSerial_1.Text & txtSerial_2.Text & txtSerial_3.Text
        ' Any length other than 9 hides both result links and leaves the purchase and close links
        ' untouched, so a partly typed key shows no verdict.
        If strSerialNumber.Length = 9 Then
            lblPurchase.Visible = False
            lblClose.Visible = False
            If IsNumeric(strSerialNumber) Then
                ' This is plain string equality, so leading zeros count: 012345678 matches only a
                ' key written exactly that way.
                If mDefaultMain.RunTimeSerialKeyNumber = strSerialNumber Then
                    lblSerialInvalid.Visible = False
                    lblSerialValid.Visible = True
                Else
                    lblSerialValid.Visible = False
                    lblSerialInvalid.Visible = True
                End If
            Else
                lblSerialValid.Visible = False
                lblSerialInvalid.Visible = True
            End If
        Else
            lblSerialValid.Visible = False
            lblSerialInvalid.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all three boxes, so the verdict is refreshed on leaving any of them.
    ''' </summary>
    Private Sub txtSerial_A_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerial_3.Leave, txtSerial_2.Leave, txtSerial_1.Leave
        CheckSerialKeyNumber()
    End Sub

    Private Sub lblSerialValid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialValid.LinkClicked
        ' The key is saved before End runs, because End stops the process at once without raising
        ' form closing events.
        SaveSetting("Jalveto", "AgeCalcMaster", "Godget", mDefaultMain.RunTimeSerialKeyNumber)
        MsgBox("Congratulations, you have upgraded to Age CalcMaster PRO 1.0! " & mNewLine_Tab.NL(2) & "Program will shut down in order to operate properly.", MsgBoxStyle.Exclamation, "Upgrade Complete!")
        End
    End Sub

    Private Sub lblSerialInvalid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialInvalid.LinkClicked
        End
    End Sub

    Private Sub lblClose_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClose.LinkClicked
        End
    End Sub

    Private Sub NotifyIcon_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub
End Class
