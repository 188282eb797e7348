' Keeps a table of birthday profiles in BIRD, loading it from a file and writing it back as one
' caret-separated string. BIR_DIAG holds the text buffer, the main and backup file names, and the
' used index range LBound to UBound. LoadData splits the buffer into fields and groups them into
' records of LastFillerField fields each, and SaveData writes the same layout back, padding each
' record with empty filler fields. DeleteData sets ExecuteSave, which controls whether SaveData
' writes anything at all. DeleteRecord and RecordExists work only on the records from index 1 to
' UBound.
Partial Module Birthdays
    Sub InitializeData(ByVal NewRecord As Boolean, Optional ByVal Index As Integer = 0)

    End Sub

    ''' <summary>
    ''' Records start at index 1 and slot 0 is left unused, because LoadData sets LBound to 1 and
    ''' every loop starts at LBound or 1; LoadData resizes this array.
    ''' </summary>
    Public BIRD(BirthdaysDiagnostics.UBoundMax) As BirthdaysData
    Public BirthP As BirthdaysProfile
    Public BIR_DIAG As BirthdaysDiagnostics
    Public BirthApp As BirthWithApplication

    ''' <summary>
    ''' SaveData checks this flag; DeleteData sets it to its SaveNewData argument, so after a
    ''' DeleteData call with the default False, SaveData shows a message and writes nothing.
    ''' </summary>
    Public ExecuteSave As Boolean = True

    Sub LoadData(Optional ByVal BackupFile As Boolean = False)
        Dim FieldCount As Double

        If BackupFile = False Then
            BIR_DIAG.Buffer = Read(BIR_DIAG.File_01)
        Else
            BIR_DIAG.Buffer = Read(BIR_DIAG.FileBackup)
        End If

        FieldCount = Get_FieldCount(BIR_DIAG.Buffer)

        Dim Field(FieldCount) As String
        Dim Position As Double
        Dim f As Double
        Dim i As Integer

        ' The array gets one slot per full record plus 9999 spare slots; for example, if
        ' LastFillerField were 20, 60 fields would give 3 records and indexes up to 10002.
        ReDim BIRD(CInt(FieldCount / BirthdaysDiagnostics.LastFillerField) + 9999)
        BIR_DIAG.LBound = 1
        BIR_DIAG.UBound = 0

        ' Sequential_Get_Field reads from this shared string and returns the next field on each
        ' call, so the string must be set before the loop starts.
        Sequential_Get_Field_String = BIR_DIAG.Buffer

        For f = 1 To FieldCount
            Field(f) = Sequential_Get_Field()

            ' Position counts fields within the current record; when it reaches 1, a new record
            ' begins and UBound grows by one.
            Position += 1

            If Position = 1 Then
                BIR_DIAG.UBound = BIR_DIAG.UBound + 1
            End If

            i = BIR_DIAG.UBound

            Select Case Position
                Case 1
                    BIRD(i).Name_First = Field(f)
                Case 2
                    BIRD(i).Name_Last = Field(f)
                Case 3
                    BIRD(i).Name_Organization = Field(f)
                Case 4
                    BIRD(i).Name_IO = Field(f)
                Case 5
                    BIRD(i).DateMonth_Name = Field(f)
                Case 6
                    BIRD(i).DateMonth_Number = Field(f)
                Case 7
                    BIRD(i).DateDay = Field(f)
                Case 8
                    BIRD(i).DateYear = Field(f)
                Case 9
                    BIRD(i).DateAD = Field(f)
                Case 10
                    BIRD(i).DisplayType = Field(f)
                Case 11
                    BIRD(i).Contact_Street = Field(f)
                Case 12
                    BIRD(i).Contact_City = Field(f)
                Case 13
                    BIRD(i).Contact_State = Field(f)
                Case 14
                    BIRD(i).Contact_Email = Field(f)
                Case 15
                    BIRD(i).Contact_Phone1 = Field(f)
                Case 16
                    BIRD(i).Contact_Phone2 = Field(f)
                Case 17
                    BIRD(i).Display = Field(f)
                Case 18
                    BIRD(i).Contact_Zip = Field(f)
                ' At the last filler position, Position goes back to 0 so that the next field
                ' starts a new record; fields after 18 and before this one are read and dropped.
                Case BirthdaysDiagnostics.LastFillerField
                    Position = 0
                Case Else
            End Select
        Next f

        ' When the file holds no fields, default profiles are loaded and written to the main file,
        ' so the next load finds data.
        If BIR_DIAG.UBound = 0 Then
            LoadDefaultProfiles()
            SaveData(False)
        End If
    End Sub

    Sub SaveData(Optional ByVal BackupFile As Boolean = False)
        If ExecuteSave = False Then
            MsgBox("Save not executed from procedure Birthdays.SaveData." & NL(2) & _
            "Because" & Tab(2) & "Birthdays.DeleteData.SaveNewData = False" & NL(1) & _
            "Explanation" & Tab(1) & "AppliBIRion assumes you don't want to save over existing data!", _
            MsgBoxStyle.Critical, "DEVELOPER REMINDER")
        Else

            ' The buffer is rebuilt from scratch on every save, never appended to.
            BIR_DIAG.Buffer = String.Empty 'Reset
            Dim i As Double
            Dim b As Double

            For i = BIR_DIAG.LBound To BIR_DIAG.UBound
                BIR_DIAG.Buffer &= BIRD(i).Name_First & "^"
                BIR_DIAG.Buffer &= BIRD(i).Name_Last & "^"
                BIR_DIAG.Buffer &= BIRD(i).Name_Organization & "^"
                BIR_DIAG.Buffer &= BIRD(i).Name_IO & "^"
                BIR_DIAG.Buffer &= BIRD(i).DateMonth_Name & "^"
                BIR_DIAG.Buffer &= BIRD(i).DateMonth_Number & "^"
                BIR_DIAG.Buffer &= BIRD(i).DateDay & "^"
                BIR_DIAG.Buffer &= BIRD(i).DateYear & "^"
                BIR_DIAG.Buffer &= BIRD(i).DateAD & "^"
                BIR_DIAG.Buffer &= BIRD(i).DisplayType & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_Street & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_City & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_State & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_Email & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_Phone1 & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_Phone2 & "^"
                BIR_DIAG.Buffer &= BIRD(i).Display & "^"
                BIR_DIAG.Buffer &= BIRD(i).Contact_Zip

                ' Each caret adds one empty field after Contact_Zip, so a record spans 18 plus
                ' LastFillerField minus LastDataField fields; this count matches LoadData's
                ' grouping when LastDataField is 18.
                For b = BirthdaysDiagnostics.LastDataField + 1 To BirthdaysDiagnostics.LastFillerField
                    BIR_DIAG.Buffer &= "^"
                Next

                ' Only records before the last one get a separating caret, so the buffer doesn't
                ' end with an extra empty field.
                If i < BIR_DIAG.UBound Then
                    BIR_DIAG.Buffer &= "^"
                End If
            Next i
            If BackupFile = False Then
                Save(BIR_DIAG.File_01, BIR_DIAG.Buffer)
            Else
                Save(BIR_DIAG.FileBackup, BIR_DIAG.Buffer)
            End If
        End If
    End Sub

    Sub DeleteData(Optional ByVal BackupFile As Boolean = False, _
    Optional ByVal SaveNewData As Boolean = False)
        BirthP.DeleteData += 1
        ' SaveNewData both chooses whether the file is deleted and decides whether later saves are
        ' allowed.
        ExecuteSave = SaveNewData

        If SaveNewData = True Then 'New data to delete existing.
            If BackupFile = False Then
                Delete(BIR_DIAG.File_01)
            Else
                Delete(BIR_DIAG.FileBackup)
            End If
        End If

        ' Setting UBound to 0 empties the table for every loop in this module, but the old records
        ' stay in BIRD until they are overwritten.
        BIR_DIAG.UBound = 0 'Reset
    End Sub

    Sub DeleteRecord(ByVal RecordIndex As Double)
        Dim ReadProfile As String
        Dim Index As Double

        ' An individual ("I") is keyed by first name plus last name joined with no space; any
        ' other profile is keyed by organization name; NotesFile builds the notes path from this
        ' key.
        If BIRD(RecordIndex).Name_IO = "I" Then
            ReadProfile = BIRD(RecordIndex).Name_First & _
            BIRD(RecordIndex).Name_Last
        Else
            ReadProfile = BIRD(RecordIndex).Name_Organization
        End If

        Delete(NotesFile(ReadProfile))

        If RecordIndex = BIR_DIAG.UBound Then
        Else
            ' Later records are copied down one slot each; for example, with UBound 5, deleting
            ' record 2 moves records 3 to 5 into slots 2 to 4, and UBound becomes 4, while slot 5
            ' keeps its old values.
            For Index = RecordIndex To BIR_DIAG.UBound - 1
                'add the rest of records
                BIRD(Index).Name_First = BIRD(Index + 1).Name_First
                BIRD(Index).Name_Last = BIRD(Index + 1).Name_Last
                BIRD(Index).Name_Organization = BIRD(Index + 1).Name_Organization
                BIRD(Index).Name_IO = BIRD(Index + 1).Name_IO
                BIRD(Index).DateMonth_Name = BIRD(Index + 1).DateMonth_Name
                BIRD(Index).DateMonth_Number = BIRD(Index + 1).DateMonth_Number
                BIRD(Index).DateDay = BIRD(Index + 1).DateDay
                BIRD(Index).DateYear = BIRD(Index + 1).DateYear
                BIRD(Index).DateAD = BIRD(Index + 1).DateAD
                BIRD(Index).DisplayType = BIRD(Index + 1).DisplayType
                BIRD(Index).Contact_Street = BIRD(Index + 1).Contact_Street
                BIRD(Index).Contact_City = BIRD(Index + 1).Contact_City
                BIRD(Index).Contact_State = BIRD(Index + 1).Contact_State
                BIRD(Index).Contact_Email = BIRD(Index + 1).Contact_Email
                BIRD(Index).Contact_Phone1 = BIRD(Index + 1).Contact_Phone1
                BIRD(Index).Contact_Phone2 = BIRD(Index + 1).Contact_Phone2
                BIRD(Index).Display = BIRD(Index + 1).Display
                BIRD(Index).Contact_Zip = BIRD(Index + 1).Contact_Zip
            Next
        End If

        'remove the record - last record
        BIR_DIAG.UBound = BIR_DIAG.UBound - 1
    End Sub

    ''' <summary>
    ''' Returns the index of the first record from 1 to UBound whose Display matches, or -1 when
    ''' none does; when b_UCase is True, both strings are upper-cased first, so the match ignores
    ''' case.
    ''' </summary>
    Function RecordExists(ByVal s_IndexedRecord As String, Optional ByVal b_UCase As Boolean = False) As Double
        Dim i As Double
        Dim s_Data As String

        For i = 1 To BIR_DIAG.UBound
            s_Data = BIRD(i).Display
            If b_UCase = True Then
                s_Data = UCase(s_Data)
                s_IndexedRecord = UCase(s_IndexedRecord)
            End If

            If s_IndexedRecord = s_Data Then
                Return i
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' The notes file of a profile. A character that a file name can't hold, such as a slash, is
    ''' written as "_", so the file stays in the notes folder.
    ''' </summary>
    Function NotesFile(ByVal s_Name As String) As String
        ' Split breaks the name at each invalid character and Join puts "_" in its place, so "A/B"
        ' becomes "A_B" and the result is placed in the "notes" folder under PROGRAM.Directory.
        Return PROGRAM.Directory & "notes\" & String.Join("_", s_Name.Split(IO.Path.GetInvalidFileNameChars())) & ".txt"
    End Function

End Module
