Imports System.IO

''' <summary>
''' Drives frmProfile on a new data folder: its list, edits and deletes, saving to and loading from
''' the profiles file, the default profiles and the text export.
''' </summary>
Public Class ProfileTests

    ''' <summary>
    ''' Returns the list box's entries in the order shown, each one the profile's display text, such
    ''' as "I | First Last".
    ''' </summary>
    Private Function Listed(ByVal f As frmProfile) As String()
        Return f.lstBirthday.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Sub ProfilesBook_AddsSelectsUpdatesAndDeletes_AndAsksBeforeDeletingAll()
        NewDataFolder()
        AddProfile("Zed", "Last", OtherLengthMonth() + 1, 2, 1950, "R")
        Using f As New frmProfile
            f.Show()
            Click(f.lblAdd)
            f.txtFirst.Text = "Ann" : f.txtLast.Text = "Lee"
            f.cboMonth_1.SelectedIndex = 2 : f.cboDay_1.Text = "14" : f.cboYear_1.Text = "1990"
            f.optBold.Checked = True : f.txtEmail.Text = "ann@example.com" : f.txtNotes.Text = "Likes tea"
            ' Saving a new profile adds it and empties the fields for the next one. The test
            ' expects the two entries in display-text order, although the Zed profile was added
            ' first.
            Click(f.lblSave)
            Assert.Equal({"I | Ann Lee", "I | Zed Last"}, Listed(f))
            Assert.Equal("", f.txtFirst.Text)

            ' Selecting an entry loads all its fields back and shows its age today, worked out as
            ' CalculateAge does with the system date.
            f.lstBirthday.SelectedItem = "I | Ann Lee"
            Assert.Equal({"Ann", "Lee", "ann@example.com", "Likes tea"}, {f.txtFirst.Text, f.txtLast.Text, f.txtEmail.Text, f.txtNotes.Text})
            Assert.True(f.optBold.Checked)
            Assert.Equal(CalculateAge(1990, 3, 14, "AD", CInt(SystemYear()), CInt(SystemMonth()), CInt(SystemDay()), False), f.txtDisplay.Text)

            ' Saving while a profile is selected replaces that profile: the count stays at two and
            ' the new notes are read back.
            f.txtNotes.Text = "Likes coffee"
            Click(f.lblSave)
            Assert.Equal(2, f.lstBirthday.Items.Count)
            f.lstBirthday.SelectedItem = "I | Ann Lee"
            Assert.Equal("Likes coffee", f.txtNotes.Text)

            ' Saving an empty new profile shows an "Error!" dialog and adds nothing.
            Click(f.lblAdd)
            Assert.Equal("Error!", Answer(Sub() Click(f.lblSave), DialogResult.OK))
            Assert.Equal(2, f.lstBirthday.Items.Count)

            ' The day list follows the selected profile's month, and then the current month again.
            f.lstBirthday.SelectedItem = "I | Zed Last"
            Assert.Equal(CInt(DaysInMonth(OtherLengthMonth() + 1)), f.cboDay_1.Items.Count)
            Click(f.lblAdd)
            Assert.Equal(CInt(DaysInMonth(Today.Month)), f.cboDay_1.Items.Count)
            f.lstBirthday.SelectedItem = "I | Zed Last"
            Click(f.lblDelete)
            Assert.Equal({"I | Ann Lee"}, Listed(f))

            ' Delete All asks first: No keeps the one entry, and Yes clears the list.
            Assert.Equal("Delete All", Answer(Sub() Click(f.lblDeleteAll), DialogResult.No))
            Assert.Equal(1, f.lstBirthday.Items.Count)
            Answer(Sub() Click(f.lblDeleteAll), DialogResult.Yes)
            Assert.Empty(Listed(f))
        End Using
    End Sub

    <Fact>
    Sub SavedProfiles_LoadBackAtTheNextStart_WithTheirNotes()
        Dim dir = NewDataFolder()
        Using f As New frmProfile
            f.Show()
            ' An organization profile shows as "O | " and the organization name. Bold Highlight is
            ' stored as display type "BH", and month index 4 as "5".
            f.optOrganization.Checked = True
            f.txtOrganization.Text = "Acme" : f.cboMonth_1.SelectedIndex = 4 : f.cboDay_1.Text = "9" : f.cboYear_1.Text = "1901"
            f.optBoldHighlight.Checked = True : f.txtCity.Text = "Springfield" : f.txtZip.Text = "12345" : f.txtNotes.Text = "Founded"
            Click(f.lblSave)
            ' Names with spaces round them, or a slash, keep their notes too.
            Click(f.lblAdd)
            f.txtFirst.Text = " Bo" : f.txtLast.Text = "R/S " : f.txtNotes.Text = "Quiet"
            Click(f.lblSave)
        End Using

        ' Emptying the array before reloading shows that both profiles came back from the file,
        ' not from memory.
        BIR_DIAG.UBound = 0
        LoadData()
        Assert.Equal(2, BIR_DIAG.UBound)
        With BIRD(1)
            Assert.Equal({"O | Acme", "Acme", "5", "9", "1901", "AD", "BH", "Springfield", "12345"},
                         {.Display, .Name_Organization, .DateMonth_Number, .DateDay, .DateYear, .DateAD, .DisplayType, .Contact_City, .Contact_Zip})
        End With
        Using f As New frmProfile
            f.Show()
            f.lstBirthday.SelectedItem = "O | Acme"
            Assert.Equal("Founded", f.txtNotes.Text)
            ' The display text keeps the name exactly as typed: "I | ", then " Bo", a space and
            ' "R/S ".
            f.lstBirthday.SelectedItem = "I |  Bo R/S "
            Assert.Equal("Quiet", f.txtNotes.Text)
            Click(f.lblDelete)
            Assert.Equal(1, f.lstBirthday.Items.Count)
        End Using
        ' After the second profile is deleted, one .txt file of notes is left anywhere under the
        ' folder, and it holds only the first profile's notes.
        Assert.Equal({"Founded"}, Directory.GetFiles(dir, "*.txt", SearchOption.AllDirectories).Select(AddressOf File.ReadAllText))
    End Sub

    <Fact>
    Sub AnEmptyProfilesFile_LoadsTheDefaultProfiles_AndWritesThemOut()
        NewDataFolder()
        LoadData()
        ' An empty folder has no profiles file, so LoadData puts 178 default profiles into BIRD(1)
        ' to BIRD(178) and writes them out at 25 fields each.
        Assert.Equal(178, BIR_DIAG.UBound)
        Assert.Equal("O | Wells Fargo", BIRD(178).Display)
        Assert.Equal(178 * 25, Get_FieldCount(Read(BIR_DIAG.File_01)))
    End Sub

    <Fact>
    Sub TextButton_WritesTheProfileToTheChosenFile_AndOpensIt()
        Dim dir = NewDataFolder()
        ' Sets the save location beforehand. Answering OK clicks the save dialog's accept button,
        ' and Opened returns the path handed to xdg-open.
        SaveSetting("Jalveto", "AgeCalcMaster", "SaveFileLocation", dir & "ann.txt")
        Using f As New frmProfile
            f.Show()
            f.txtFirst.Text = "Ann" : f.txtLast.Text = "Lee"
            f.cboMonth_1.SelectedIndex = 2 : f.cboDay_1.Text = "14" : f.cboYear_1.Text = "1990"
            f.txtNotes.Text = "Likes tea"
            Assert.Equal(dir & "ann.txt", Opened(Sub() Answer(Sub() f.btnText.PerformClick(), DialogResult.OK)))
        End Using
        Dim text = File.ReadAllText(dir & "ann.txt")
        Assert.Contains("Name: Ann Lee" & vbNewLine & "DOB: 3/14/1990 AD", text)
        Assert.EndsWith("Notes" & vbNewLine & "Likes tea", text)

        ' Cancel in the save dialog writes nothing.
        File.WriteAllText(dir & "ann.txt", "kept")
        Using f As New frmProfile
            f.Show()
            Answer(Sub() f.btnText.PerformClick(), DialogResult.Cancel)
        End Using
        Assert.Equal("kept", File.ReadAllText(dir & "ann.txt"))
    End Sub

End Class
