''' <summary>
''' Lets the user choose between the free and PRO modes by setting two global flags and closing, or
''' switch into a purchase view that shows a formatted ID, opens an order page and collects a
''' nine-character serial. The purchase link's own caption records which of its two states the form
''' is in. A serial is checked whenever the Enter link is clicked or any of the three boxes loses
''' focus. The valid or invalid link this reveals either stores the key and ends the program, or
''' just ends it. A timer started by a button repeatedly calls the trial counter and shows its
''' values.
''' </summary>
Public Class frmSpl_Trial
    Dim blnLoadOtherForm, blnUnloadForm As Boolean

    Private Sub lblBasic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblBasic.LinkClicked
        ' The two flags are always set to opposite values, so code that reads them after the form
        ' closes sees a single choice.
        gb_UserChoseToUsePRO = False
        gb_UserChoseToUseFree = True
        Me.Close()
    End Sub

    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        mBrowser._Open("http://www.vendor.example")
    End Sub

    Private Sub lblTry_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblTry.LinkClicked
        gb_UserChoseToUsePRO = True
        gb_UserChoseToUseFree = False
        Me.Close()
    End Sub

    Private Sub lblPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPurchase.LinkClicked
        ' The caption doubles as state: the first click swaps it to "Close Application" below, so
        ' a second click ends the process at once.
        If lblPurchase.Text = "Close Application" Then
            End
        Else
            lblTry.Visible = False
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

            ' Splits the ID into three groups of three, e.g. 123456789 becomes 123-456-789; Mid
            ' returns an empty string past the end, so a five-digit ID gives 123-45-.
            Dim IDNumber As String = CStr(PROGRAM.IDNumber)

            Dim seg1 As New System.Text.StringBuilder
            seg1.Append(Mid(IDNumber, 1, 3))
            seg1.Append("-")
            seg1.Append(Mid(IDNumber, 4, 3))
            seg1.Append("-")
            seg1.Append(Mid(IDNumber, 7, 3))
            IDNumber = seg1.ToString

            lblIDNumber.Text = IDNumber

            lblPurchase.Text = "Close Application"
            ' The hyphenated ID, not the raw number, is appended to the order query.
            mBrowser._Open("http://agecalculator.vendor.example/order.asp?ID=" & IDNumber)

        End If


    End Sub

    Private Sub lblEnter_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEnter.LinkClicked
        CheckSerialKeyNumber()
    End Sub

    Private Sub CheckSerialKeyNumber()
        ' Only a combined length of exactly nine is judged; anything shorter or longer hides both
        ' result links, so a partly typed serial shows neither verdict.
        Dim seg As String = txtSerial_1.Text + txtSerial_2.Text + txtSerial_3.Text
        If seg.Length = 9 Then
            ' Once a full-length serial is entered, the purchase link is hidden, so its close
            ' option is no longer offered.
            lblPurchase.Visible = False

            ' Non-numeric input is rejected before CDbl, which would otherwise throw on it.
            If IsNumeric(seg) Then
                If RunTimeSerialKeyNumber = CDbl(seg) Then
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

    Private Sub txtSerial_A_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerial_1.Leave, txtSerial_2.Leave, txtSerial_3.Leave
        CheckSerialKeyNumber()
    End Sub

    Private Sub lblSerialValid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialValid.LinkClicked
        ' Stores the runtime key value itself rather than the typed text; the program then ends so
        ' that the next start can read it.
        SaveSetting("Jalveto", "AgeCalcMaster", "Godget", CStr(RunTimeSerialKeyNumber))
        MsgBox("Congratulations, you have upgraded to Age CalcMaster PRO 1.0! " & mNewLine_Tab.NL(2) & "Program will shut down in order to operate properly.", MsgBoxStyle.Exclamation, "Upgrade Complete!")
        End

    End Sub

    Private Sub lblSerialInvalid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialInvalid.LinkClicked
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts at 1 and the timer stops at 250, so it runs for 249 matching ticks.
    ''' </summary>
    Dim i_TCounter As Integer = 1

    Private Sub tmrTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        mTrialVersion.UseTrialVersion()
        Label1.Text = "Count: " & mTrialVersion.gi_TrialCount & " Left: " & mTrialVersion.gi_TrialCountLeft

        ' Only ticks where the trial count is exactly 35 advance the counter and clear the two
        ' stored settings; other ticks just refresh the label.
        If mTrialVersion.gi_TrialCount = 35 Then
            i_TCounter += 1
            Label2.Text = i_TCounter & " out of 250"

            SaveSetting("Jalveto", "AgeCalcMaster", "Gedget", "")
            SaveSetting("Jalveto", "AgeCalcMaster", "Gidget", "")

            If i_TCounter >= 250 Then
                Timer1.Enabled = False
            End If
        End If
    End Sub

End Class
