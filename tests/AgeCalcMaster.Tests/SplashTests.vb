''' <summary>
''' Checks the three splash windows and the About dialog. Each purchase or web link hands a page to
''' the desktop's opener, and the ID shows in three groups of three digits. A serial that is too
''' short is ignored, one that is not digits or is wrong is marked invalid, and each window closes
''' in its own way.
''' </summary>
Public Class SplashTests

    ' No serial begins with 0, so this one is always wrong.
    Private Const WrongSerial As String = "000000001"

    ''' <summary>
    ''' Splits a serial across the three text boxes, three characters each; a shorter string leaves
    ''' the last box short.
    ''' </summary>
    Private Sub TypeSerial(ByVal s_Serial As String, ByVal t1 As TextBox, ByVal t2 As TextBox, ByVal t3 As TextBox)
        t1.Text = Mid(s_Serial, 1, 3)
        t2.Text = Mid(s_Serial, 4, 3)
        t3.Text = Mid(s_Serial, 7, 3)
    End Sub

    <Fact>
    Sub TrialSplash_Purchase_ShowsTheID_OpensTheOrderPage_AndJudgesTheSerial()
        PROGRAM.IDNumber = "123456789"
        Using f As New frmSpl_Trial
            f.Show()
            Assert.Equal("http://agecalculator.vendor.example/order.asp?ID=123-456-789", Opened(Sub() Click(f.lblPurchase)))
            Assert.Equal("123-456-789", f.lblIDNumber.Text)
            Assert.Equal("Close Application", f.lblPurchase.Text)

            ' With only eight digits, the third box gets two, and neither verdict label shows.
            TypeSerial("00000000", f.txtSerial_1, f.txtSerial_2, f.txtSerial_3)
            Click(f.lblEnter)
            Assert.False(f.lblSerialValid.Visible Or f.lblSerialInvalid.Visible)

            TypeSerial(WrongSerial, f.txtSerial_1, f.txtSerial_2, f.txtSerial_3)
            Click(f.lblEnter)
            Assert.True(f.lblSerialInvalid.Visible)
            Assert.False(f.lblSerialValid.Visible)
        End Using
    End Sub

    <Fact>
    Sub BasicSplash_Purchase_JudgesTheSerial_AndContinueClosesIt()
        PROGRAM.IDNumber = "987654321"
        Dim f As New frmSpl_Basic
        f.Show()
        ' After the purchase link, the window offers Close in its place.
        Assert.Equal("http://agecalculator.jalveto.example/order.asp?ID=987-654-321", Opened(Sub() Click(f.lblPurchase)))
        Assert.True(f.lblClose.Visible)
        Assert.False(f.lblPurchase.Visible)

        TypeSerial("abcdefghi", f.txtSerial_1, f.txtSerial_2, f.txtSerial_3)
        Click(f.lblEnter)
        Assert.True(f.lblSerialInvalid.Visible)
        TypeSerial(WrongSerial, f.txtSerial_1, f.txtSerial_2, f.txtSerial_3)
        Click(f.lblEnter)
        Assert.True(f.lblSerialInvalid.Visible)
        Assert.False(f.lblSerialValid.Visible)

        Click(f.lblBasic)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub ProSplash_StaysUntilItHasFaded_ThenClosesItself()
        Dim f As New frmSpl_Pro
        f.Show()
        ' Close is held back while the splash fades; pumping messages for 4.5 seconds lets it
        ' finish and dispose itself.
        f.Close()
        Assert.False(f.IsDisposed)
        Pump(4500)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub AboutDialog_AndTheWebLinks_OpenInTheDefaultProgram()
        NewDataFolder()
        Using f As New frmMain_Basic
            f.Show()
            ' Cancel is enough to shut the About dialog, and Answer returns its caption.
            Assert.Equal("About Age CalcMaster", Answer(Sub() Click(f.lblAbout), DialogResult.Cancel))
            Assert.Equal("http://agecalculator.jalveto.com", Opened(Sub() Click(f.lblPRO)))
        End Using
        Using a As New frmAbout
            a.Show()
            Assert.Equal("http://www.jalveto.example", Opened(Sub() Click(a.lblJalveto)))
        End Using
    End Sub

End Class
