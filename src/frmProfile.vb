''' <summary>
''' Edits a collection of birthday profiles held in the shared BIRD records, numbered 1 to
''' BIR_DIAG.UBound, through a list box and fields for name, birth date, display style, contact
''' details and notes. Picking a list entry copies its record into the fields and shows the computed
''' age. The save link copies the fields back into a matching or new record, writes the notes to
''' their own file and persists everything with SaveData. The delete links remove records, save, and
''' rebuild the list. Refreshing the list and clearing the fields are shared final steps, and the
''' text button exports the fields as a report file.
''' </summary>
Public Class frmProfile

    'Variable to identify whether the form is loading or not
    Dim b_FormLoading As Boolean

    'Button Text
    Private Sub btnText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnText.Click

        ' Builds a plain-text report from the current field values, asks where to save it, writes
        ' and opens the file, then remembers the chosen path for the next export.
        Dim s_Text As String

        s_Text = Nothing

        s_Text = s_Text & NL(1)

        'Information
        If optIndividual.Checked = True Then
            s_Text = s_Text & "Name: " & txtFirst.Text & " " & txtLast.Text & NL(1)
        Else
            s_Text = s_Text & "Organization: " & txtOrganization.Text & NL(1)
        End If
        ' The month is the combo index plus one, so March (index 2) is written as 3, giving for
        ' example DOB: 3/14/1990 AD.
        s_Text = s_Text & "DOB: " & cboMonth_1.SelectedIndex + 1 & "/" & cboDay_1.Text & "/" & cboYear_1.Text & " " & cboAD_1.Text & NL(2)

        s_Text = s_Text & txtStreet.Text & NL(1)
        s_Text = s_Text & txtCity.Text & ", " & txtState.Text & " " & txtZip.Text & NL(1)

        s_Text = s_Text & "Email: " & txtEmail.Text & NL(1)
        s_Text = s_Text & "Phone #1: " & txtPhone_1.Text & Tab(1) & "Phone #2: " & txtPhone_2.Text & NL(2)

        'Notes
        s_Text = s_Text & "Notes" & NL(1)
        s_Text = s_Text & txtNotes.Text

        ' The dialog starts at the path stored by the SaveSetting call at the end of this method,
        ' or blank the first time.
        SaveFileDialog.FileName = GetSetting("Jalveto", "AgeCalcMaster", "SaveFileLocation", "")
        If SaveFileDialog.ShowDialog() = DialogResult.Cancel Then Exit Sub

        'Closed Dialog box
        If mString.IsEmpty(SaveFileDialog.FileName) = True Then
            Exit Sub
        End If

        'Write to file
        Save(SaveFileDialog.FileName, s_Text)

        'Open file in default program
        _Open(SaveFileDialog.FileName)

        ' The path is stored only after a file was written, so a cancelled or empty choice keeps
        ' the previous location.
        SaveSetting("Jalveto", "AgeCalcMaster", "SaveFileLocation", SaveFileDialog.FileName)

    End Sub

    Private Sub lstBirthday_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBirthday.SelectedIndexChanged

        ' Loads the selected profile into the fields, then shows its age and its notes; the record
        ' is found by the list text.
        Dim o_RecordNumber As Object
        Dim s_Name As String
        Dim n_RecordNumber As Integer

        ' The selection is read first because ClearAllTextFields below resets the list's selected
        ' item.
        s_Name = lstBirthday.SelectedItem

        'Clear all fields
        ClearAllTextFields()

        '         ListBox              BoolCheck
        o_RecordNumber = RecordExists(s_Name, True)



        ' RecordExists gives -1 when no record matches, and the fields then stay cleared.
        If o_RecordNumber = -1 Then
            'Error!
        Else
            'No Error

            n_RecordNumber = o_RecordNumber

            'INDIVIDUAL OR ORGANIZATION
            If BIRD(n_RecordNumber).Name_IO = "I" Then
                ' The notes key joins first and last name with no space, so Ann and Lee give
                ' AnnLee, the same key the save link builds.
                txtFirst.Text = BIRD(n_RecordNumber).Name_First
                txtLast.Text = BIRD(n_RecordNumber).Name_Last

                'For notes loading
                s_Name = BIRD(n_RecordNumber).Name_First & BIRD(n_RecordNumber).Name_Last

                optIndividual.Checked = True
            Else
                ' Organizations key their notes by the organization name alone.
                txtOrganization.Text = BIRD(n_RecordNumber).Name_Organization

                'For notes loading
                s_Name = BIRD(n_RecordNumber).Name_Organization

                optOrganization.Checked = True

            End If

            'DATE OF BIRTH
            'Month
            cboMonth_1.SelectedIndex = CInt(BIRD(n_RecordNumber).DateMonth_Number) - 1
            ' The day list is rebuilt for the record's month, so that its day is found in it.
            cboDay_1.Items.Clear()
            ' DateMonth_Number holds 1 to 12, so the month index is one less, and the day list
            ' length follows that month.
            PopulateWithNumerics(cboDay_1, 1, DaysInMonth(cboMonth_1.SelectedIndex + 1), True)
            'Day
            cboDay_1.Text = BIRD(n_RecordNumber).DateDay
            'Year
            cboYear_1.Text = BIRD(n_RecordNumber).DateYear
            'AD/BC
            cboAD_1.Text = BIRD(n_RecordNumber).DateAD

            'Material for age
            BIRD(n_RecordNumber).DateDay = cboDay_1.Text
            ' The record's day, year and era are replaced with what the combo boxes now show, so
            ' the age below is computed from the values on screen.
            BIRD(n_RecordNumber).DateYear = cboYear_1.Text
            BIRD(n_RecordNumber).DateAD = cboAD_1.Text


            'OPTION TYPE
            If BIRD(n_RecordNumber).DisplayType = "B" Then
                ' Display code B means bold, BH bold with highlight, and any other code falls back
                ' to regular.
                optBold.Checked = True
            ElseIf BIRD(n_RecordNumber).DisplayType = "BH" Then
                optBoldHighlight.Checked = True
            Else
                optRegular.Checked = True
            End If

            'CONTACT INFORMATION
            txtStreet.Text = BIRD(n_RecordNumber).Contact_Street
            txtCity.Text = BIRD(n_RecordNumber).Contact_City
            txtState.Text = BIRD(n_RecordNumber).Contact_State
            txtEmail.Text = BIRD(n_RecordNumber).Contact_Email
            txtPhone_1.Text = BIRD(n_RecordNumber).Contact_Phone1
            txtPhone_2.Text = BIRD(n_RecordNumber).Contact_Phone2
            txtZip.Text = BIRD(n_RecordNumber).Contact_Zip

            'Calculate Age
            txtDisplay.Text = CalculateAge(CInt(BIRD(n_RecordNumber).DateYear), CInt(BIRD(n_RecordNumber).DateMonth_Number), CInt(BIRD(n_RecordNumber).DateDay), BIRD(n_RecordNumber).DateAD, CInt(SystemYear()), CInt(SystemMonth(False)), CInt(SystemDay()), False)

            'NOTES
            'Read notes from directory
            txtNotes.Text = Read(NotesFile(s_Name))

        End If

    End Sub

    'When individual or organization is to be selected
    Private Sub optIndividual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIndividual.CheckedChanged

        ' Only the group box for the chosen kind of name is enabled, and the first name box is
        ' highlighted for typing.
        gbIndividual.Enabled = True
        gbOrganization.Enabled = False
        HighlightText(txtFirst)

    End Sub

    'When organization or individual is to be selected
    Private Sub optOrganization_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOrganization.CheckedChanged

        ' The individual name boxes are disabled and the organization box is highlighted instead.
        gbIndividual.Enabled = False
        gbOrganization.Enabled = True
        HighlightText(txtOrganization)

    End Sub

    'Form Load
    Private Sub frmProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' While this flag is set, the ClearAllTextFields call near the end of Load returns at
        ' once, so today's date set below is kept.
        b_FormLoading = True

        'Month
        cboMonth_1.Items.Add("01 | January")
        ' Item index n stands for month n + 1; every handler converts with SelectedIndex plus or
        ' minus one.
        cboMonth_1.Items.Add("02 | February")
        cboMonth_1.Items.Add("03 | March")
        cboMonth_1.Items.Add("04 | April")
        cboMonth_1.Items.Add("05 | May")
        cboMonth_1.Items.Add("06 | June")
        cboMonth_1.Items.Add("07 | July")
        cboMonth_1.Items.Add("08 | August")
        cboMonth_1.Items.Add("09 | September")
        cboMonth_1.Items.Add("10 | October")
        cboMonth_1.Items.Add("11 | November")
        cboMonth_1.Items.Add("12 | December")

        'AD/BC
        cboAD_1.Items.Add("AD")
        cboAD_1.Items.Add("BC")

        'Populate Birth
        PopulateWithNumerics(cboDay_1, 1, DaysInMonth(SystemMonth(False)), True)
        ' Years run from 0 to 9999; AD or BC is chosen separately in cboAD_1.
        PopulateWithNumerics(cboYear_1, 0, 9999, True)

        'Set current date
        cboMonth_1.SelectedIndex = SystemMonth(False) - 1
        cboDay_1.Text = SystemDay()
        cboYear_1.Text = SystemYear()
        cboAD_1.Text = "AD"

        'Populate list box
        Populate_Listbox()

        ClearAllTextFields()

        ' From here on ClearAllTextFields resets the fields normally.
        b_FormLoading = False

    End Sub

    'Add new name, if name already exists, update it!
    Private Sub lblSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSave.LinkClicked

        ' Stores the fields into the record whose display text matches the name, or appends a new
        ' record, then writes notes, refreshes the list, clears the fields and saves all data.
        Dim o_RecordNumber As Object
        Dim n_RecordNumber As Integer

        Dim s_FirstName As String = txtFirst.Text
        Dim s_LastName As String = txtLast.Text
        Dim s_Organization As String = txtOrganization.Text

        Dim s_Name As String
        Dim s_NotesName As String
        Dim s_IO As String

        'Check for valid name
        If mString.IsEmpty(s_FirstName & s_LastName & s_Organization) = True Then
            ' The three name boxes are tested together, so any one of them being filled lets the
            ' save go on.
            MsgBox("Please enter a valid name!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End If

        'INDIVIDUAL OR ORGANIZATION
        If optIndividual.Checked = True Then
            s_IO = "I"
            ' The display text doubles as the lookup key: Ann and Lee give I | Ann Lee, while
            ' their notes key is AnnLee.
            s_Name = "I | " & s_FirstName & " " & s_LastName
            s_NotesName = Trim(s_FirstName) & Trim(s_LastName)

        ElseIf optOrganization.Checked = True Then
            s_IO = "O"
            s_Name = "O | " & s_Organization
            s_NotesName = Trim(s_Organization)
        End If

        o_RecordNumber = RecordExists(s_Name, True)

        'Not found then create new
        If o_RecordNumber = -1 Then
            ' A new record takes the slot after the current last one, since records are numbered
            ' from 1 to UBound.
            BIR_DIAG.UBound = BIR_DIAG.UBound + 1
            o_RecordNumber = BIR_DIAG.UBound
        End If

        n_RecordNumber = o_RecordNumber

        'NAME
        If s_IO = "I" Then
            ' The name fields of the other kind are emptied, so a record switched between
            ' individual and organization keeps no stale name.
            BIRD(n_RecordNumber).Name_First = Trim(txtFirst.Text)
            BIRD(n_RecordNumber).Name_Last = Trim(txtLast.Text)
            BIRD(n_RecordNumber).Name_Organization = String.Empty
        Else
            BIRD(n_RecordNumber).Name_First = String.Empty
            BIRD(n_RecordNumber).Name_Last = String.Empty
            BIRD(n_RecordNumber).Name_Organization = Trim(txtOrganization.Text)
        End If
        BIRD(n_RecordNumber).Name_IO = s_IO
        BIRD(n_RecordNumber).Display = s_Name

        'DATE OF BIRTH
        'Month
        BIRD(n_RecordNumber).DateMonth_Name = Month_NumericToAlpha(cboMonth_1.SelectedIndex + 1)
        ' The month is kept both as a name and as a number from 1 to 12; the selection handler
        ' reads the number.
        BIRD(n_RecordNumber).DateMonth_Number = cboMonth_1.SelectedIndex + 1
        'Day
        BIRD(n_RecordNumber).DateDay = cboDay_1.Text
        'Year
        BIRD(n_RecordNumber).DateYear = cboYear_1.Text
        'BC/AD
        BIRD(n_RecordNumber).DateAD = cboAD_1.Text


        'OPTION TYPE
        If optBold.Checked = True Then
            ' These are the same codes the selection handler maps back to the option buttons.
            BIRD(n_RecordNumber).DisplayType = "B"
        ElseIf optBoldHighlight.Checked = True Then
            BIRD(n_RecordNumber).DisplayType = "BH"
        Else
            BIRD(n_RecordNumber).DisplayType = "R"
        End If

        'CONTACT INFORMATION
        BIRD(n_RecordNumber).Contact_Street = txtStreet.Text
        BIRD(n_RecordNumber).Contact_City = txtCity.Text
        BIRD(n_RecordNumber).Contact_State = txtState.Text
        BIRD(n_RecordNumber).Contact_Email = txtEmail.Text
        BIRD(n_RecordNumber).Contact_Phone1 = txtPhone_1.Text
        BIRD(n_RecordNumber).Contact_Phone2 = txtPhone_2.Text
        BIRD(n_RecordNumber).Contact_Zip = txtZip.Text

        'NOTES
        Create(PROGRAM.Directory & "notes\") 'Create a direcotry named notes
        ' Notes are kept out of the record, in a file chosen by NotesFile from the notes key.
        Save(NotesFile(s_NotesName), txtNotes.Text)

        'Populate listbox
        Populate_Listbox()

        'Clear all fields
        ClearAllTextFields()

        'Save data
        SaveData(False)

    End Sub

    'Add new profile
    Private Sub lblAdd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAdd.LinkClicked

        ' Starts a new profile: the list is refreshed and the fields cleared, with Individual
        ' selected and the cursor in the first name box.
        Populate_Listbox()

        ClearAllTextFields()

        optIndividual.Checked = True
        txtFirst.Select()

    End Sub

    'Delete All
    Private Sub lblDeleteAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDeleteAll.LinkClicked

        ' Asks for confirmation, deletes each record from 1 to the upper bound, then saves,
        ' refreshes the list and clears the fields.
        Dim n_Loop As Integer
        Dim n_DelUbound As Integer
        Dim s_Answer As String

        'Create message box
        s_Answer = MsgBox("Are you sure you would like to delete all the profiles?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete All")

        If s_Answer = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The count is taken before any deletion, so the loop covers every record present when the
        ' user confirmed.
        n_DelUbound = BIR_DIAG.UBound

        For n_Loop = 1 To n_DelUbound

            'Delete record
            DeleteRecord(n_Loop)

        Next

        'Save deleted data
        SaveData(False)

        'Populate Listbox
        Populate_Listbox()

        'Clear all fields
        ClearAllTextFields()

    End Sub

    'Delete Selected Record
    Private Sub lblDelete_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDelete.LinkClicked

        Dim o_RecordNumber As Object

        ' Nothing happens when no list entry is selected.
        If lstBirthday.SelectedItem = String.Empty Then
            Exit Sub
        End If

        ' The list text is the record's Display value, so it is enough to find the record.
        o_RecordNumber = RecordExists(lstBirthday.SelectedItem, False)

        If o_RecordNumber > -1 Then
            'Record found, delete
            DeleteRecord(o_RecordNumber)

            'Save deleted data
            SaveData(False)

            'Populate Listbox
            Populate_Listbox()

            'Clear all fields
            ClearAllTextFields()

            ' A beep signals that the record was removed.
            Beep()

        End If

    End Sub

    'Populate Listbox
    Private Sub Populate_Listbox()

        ' Rebuilds the list from records 1 to UBound, so list order follows record order and each
        ' entry is a record's Display text.
        Dim n_Loop As Integer

        'Clear listbox
        lstBirthday.Items.Clear()

        For n_Loop = 1 To BIR_DIAG.UBound
            lstBirthday.Items.Add(BIRD(n_Loop).Display)
        Next

    End Sub

    'Clear all text fields
    Private Sub ClearAllTextFields()

        'Don't run textbox clearing method while form loading
        If b_FormLoading = True Then
            ' During Load the fields are set directly, so this reset is skipped there.
            Exit Sub
        End If

        'Set the selected item of listbox to nothing
        lstBirthday.SelectedItem = String.Empty

        '------------
        'BLANK FIELDS
        '------------
        'Set individual to true (default setting)
        optIndividual.Checked = True
        'First name
        txtFirst.Text = String.Empty

        'Last name
        txtLast.Text = String.Empty

        'Organization
        txtOrganization.Text = String.Empty

        'Birthday

        'Month
        cboMonth_1.SelectedIndex = SystemMonth(False) - 1
        ' The day list is rebuilt for the current month so that today's day is present, for
        ' example 31 appears only in a 31-day month.
        cboDay_1.Items.Clear()
        PopulateWithNumerics(cboDay_1, 1, DaysInMonth(SystemMonth(False)), True)

        'Day
        cboDay_1.Text = SystemDay()

        'Year
        cboYear_1.Text = SystemYear()

        'AD/BC
        cboAD_1.Text = "AD"


        'Setreet
        txtStreet.Text = String.Empty

        'City
        txtCity.Text = String.Empty

        'State
        txtState.Text = String.Empty

        'Email
        txtEmail.Text = String.Empty

        'Phone #1
        txtPhone_1.Text = String.Empty

        'Phone #2
        txtPhone_2.Text = String.Empty

        'Notes
        txtNotes.Text = String.Empty

        'Zip Code
        txtZip.Text = String.Empty

    End Sub

End Class
