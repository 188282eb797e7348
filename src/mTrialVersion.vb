' Limits use of the program in two separate ways. The timed path keeps a start count inside a
' small text file: GetTimedUpCount reads it, writing the file with a zero count first if it is
' absent, and UseTimedVersion bumps and saves that count and reports whether the limit is still
' unreached. The trial path keeps a current start count and an end count as two settings values,
' each with its three digits hidden among random letters and numbers between dashes.
' UseTrialVersion validates the up value before the to value, because the second check reads the
' count and flag the first one sets, then advances the count and rewrites both values. The
' module-level counts and flags carry results from one of these calls to the next.
Option Strict Off
Option Explicit On 
Partial Module mTrialVersion
	'**************************************************************************************
	'WARNING! Modifing any information below will result in reset or failure of the trial.
	'**************************************************************************************
	'First you must chose from the following trial SoftWare Protection Methods (SWPM) 
	'that you want to use.

	'***************************************************************************************************
	'Timed Version
	'  Number of free start ups before registration is required
	Dim i_NumberOfFreeStartUps As Integer = 19 'number of free start ups
	''' <summary>
	''' Start limit for UseTimedVersion; a stored count that is not numeric, or is negative, is read
	''' back as this value, so the next start is refused.
	''' </summary>
	Dim i_NumberOfTimedStartUps As Integer = 5
	Public gi_TrialSeconds As Integer = 80 'number of seconds allowed total for application use
	''' <summary>
	''' Besides holding the timed count, this file's presence matters to UseTrialVersion: finding it
	''' while both settings values are freshly created ends the trial.
	''' </summary>
	Dim s_SysFileLocation As String = "C:\WINDOWS\system32\acalc.ini" 'path and name of initialization file
	''' <summary>
	''' Default file content, with a timed count of 0 sitting after the second "^" and before the
	''' first "|".
	''' </summary>
	Dim s_SysFileWrite As String = "0^0^0|0|Version 1.0" 'txt saved to that file
	'***************************************************************************************************
	'Trial Version
	'*************** variables ***************************************************
	Const s_EDDelimiters As String = "-" 'delimiters for Ext/Reg key Structure
	''' <summary>
	''' Value names used with GetSetting and SaveSetting under the application and section names
	''' that UseTrialVersion passes.
	''' </summary>
	Const s_RegUpName As String = "Gedget" 'Reg Key "Up count"
	Const s_RegToName As String = "Gidget" 'Reg Key "To count"
	''' <summary>
	''' True only when IsValid_CountUpVer2008 had to generate a new up value in the current call
	''' because none was stored.
	''' </summary>
	Dim b_UpCreated As Boolean 'can not alter this variable
	Dim b_ToCreated As Boolean 'can not alter this variable
	''' <summary>
	''' Three-digit counts decoded from the settings; the trial ends once the up count reaches the
	''' to count.
	''' </summary>
	Dim i_CountUp As Integer 'can not alter this variable
	Dim i_CountTo As Integer 'can not alter this variable
	''' <summary>
	''' gi_TrialCount is the one-based number of the current start, and gi_TrialCountLeft is how
	''' many starts remain.
	''' </summary>
	Public gi_TrialCount As Integer 'can not alter this variable
	Public gi_TrialCountLeft As Integer 'can not alter this variable
	Public gb_UseTrialVersion As Boolean 'can not alter this variable
	'***************************************************************************************************
	Public Function UseTimedVersion(Optional ByVal bIncrement As Boolean = True) As Boolean
		Dim lCount As Integer
		' With no increment this only reports the state; with increment, a file holding 3 becomes
		' 4, is saved, and 4 < 5 gives True, while the next start reaches 5 and gives False, so
		' four starts from a zero count return True.
		lCount = GetTimedUpCount
		If bIncrement = True Then
			lCount = lCount + 1
			SaveTimedUpCount(lCount)
		End If
		If lCount >= i_NumberOfTimedStartUps Then
			Return False
		Else
			Return True
		End If
	End Function
	
	Private Function GetTimedUpCount() As Integer
		Dim lReturn As String
		Dim lTotalFields As Double
		Dim lCount As Double
		Dim sInvalue As String
		Dim sLine() As String
		'make sure we have something to read from
		If Not File_Exists((s_SysFileLocation)) Then
			'if we dont have a file to read from we better make one
			File_Save((s_SysFileLocation), (s_SysFileWrite))
		End If
		' The text is assigned to Sequential_Get_Field_String before the loop, which then reads
		' its fields in turn through Sequential_Get_Field.
		sInvalue = File_Read((s_SysFileLocation))
		ReDim sLine(9)
		lTotalFields = Get_FieldCount(sInvalue)
		Sequential_Get_Field_String = sInvalue
		' Only the third field holds the timed count, before its first "|", so reading stops there.
		For lCount = 1 To lTotalFields
			sLine(lCount) = Sequential_Get_Field
			Select Case lCount
				Case 3
					lReturn = Split(sLine(lCount), "|")(0)
					Exit For
			End Select
		Next 
		' Both unreadable and negative values fall back to the limit, so a damaged count never
		' grants more starts.
		If Not IsNumeric(lReturn) Then
			lReturn = CStr(i_NumberOfTimedStartUps)
		ElseIf CInt(lReturn) < 0 Then
			lReturn = CStr(i_NumberOfTimedStartUps)
		End If
		GetTimedUpCount = CInt(lReturn)
	End Function
	
	Private Sub SaveTimedUpCount(ByVal iCount As Integer)
		Dim sReturn As String
		' Rewrites the whole file in the default layout, changing only the count between the
		' second "^" and the first "|".
		sReturn = "0^0^" & CStr(iCount) & "|0|Version 1.0"
		File_Save((s_SysFileLocation), (sReturn))
	End Sub
	Public Function ResetTimedVersion()
		Dim sReturn As String
		' Zeroes the timed count by rewriting the default layout.
		sReturn = "0^0^0|0|Version 1.0"
		File_Save((s_SysFileLocation), (sReturn))
	End Function
	
	Public Function UseTrialVersion() As Boolean
		
		' The up check must run first: it sets b_UpCreated and i_CountUp, which the to check
		' reads.
		If Not IsValid_CountUpVer2008("Jalveto", "AgeCalcMaster") Then
			gb_UseTrialVersion = False
			Return gb_UseTrialVersion
		End If
		If Not IsValid_CountToVer2008("Jalveto", "AgeCalcMaster") Then
			gb_UseTrialVersion = False
			Return gb_UseTrialVersion
		End If
		' A zero or negative count in either value ends the trial.
		If i_CountUp <= 0 Or i_CountTo <= 0 Then
			gb_UseTrialVersion = False
			Return gb_UseTrialVersion
		End If
		' Both values were just generated, which is a first run; the file is written now so that a
		' later loss of the settings values, with the file still present, is refused.
		If b_UpCreated And b_ToCreated Then
			If File_Exists((s_SysFileLocation)) Then
				gb_UseTrialVersion = False
				Return gb_UseTrialVersion
			Else
				File_Save((s_SysFileLocation), (s_SysFileWrite))
			End If
		Else 
			' On later runs the stored count advances by one; on the first run the new count is
			' used as it stands.
			i_CountUp = i_CountUp + 1
		End If
		' Example: a first run with up 500 gets to 519, leaving 19 and giving trial count 1; the
		' next run reads 500, advances to 501, leaves 18 and gives count 2.
		gi_TrialCountLeft = i_CountTo - i_CountUp
		gi_TrialCount = i_NumberOfFreeStartUps - gi_TrialCountLeft + 1
		' Continuing the example, runs with up 500 to 518 pass and the run reaching 519 fails,
		' giving 19 starts; on failure nothing is saved.
		If i_CountUp >= i_CountTo Then
			gb_UseTrialVersion = False
			Return gb_UseTrialVersion
		Else 
			' Both values are rewritten with fresh random filler on every accepted start.
			Save_CountUpVer2008("Jalveto", "AgeCalcMaster", CStr(i_CountUp))
			Save_CountToVer2008("Jalveto", "AgeCalcMaster", CStr(i_CountTo))
			gb_UseTrialVersion = True
			Return gb_UseTrialVersion
		End If
		
	End Function
	''' <summary>
	''' To reset the same trial, callers must pass the application and section names that
	''' UseTrialVersion uses; emptied values and a missing file make the next run a first run.
	''' </summary>
	Public Sub ResetTrialVersion(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String)
        SaveSetting(sAPP_NAME, sSEC_NAME, s_RegUpName, String.Empty)
        SaveSetting(sAPP_NAME, sSEC_NAME, s_RegToName, String.Empty)
		File_Delete((s_SysFileLocation))
	End Sub
	
	''' <summary>
	''' Results: both values missing means they are created together; a to value missing while the
	''' up value existed, or present while the up value is new, is rejected, since the two must
	''' appear and disappear together.
	''' </summary>
	Private Function IsValid_CountToVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String) As Boolean
        Dim sFromReg As String
        Dim sToCount As String
		b_ToCreated = False
        sToCount = GetSetting(sAPP_NAME, sSEC_NAME, s_RegToName, "")

        If sToCount = String.Empty Then
            If Not b_UpCreated Then
                IsValid_CountToVer2008 = False
            Else
                b_ToCreated = True
                ' Adds the free starts to the up count, e.g. 500 gives 519; this value is only
                ' held in memory here and is written by UseTrialVersion when the start is
                ' accepted.
                sToCount = Initalize_CountToVer2008(i_CountUp)
                i_CountTo = RetrieveToCount(sToCount)
                IsValid_CountToVer2008 = True
            End If
        Else
            If b_UpCreated Then
                IsValid_CountToVer2008 = False
            Else
                sFromReg = RetrieveToCount(sToCount)
                If Not IsNumeric(sFromReg) Then
                    IsValid_CountToVer2008 = False
                Else
                    ' A stored to count must decode to exactly three digits, matching the
                    ' three-digit limit on new counts.
                    If Not Len(sFromReg) = 3 Then
                        IsValid_CountToVer2008 = False
                    Else
                        IsValid_CountToVer2008 = True
                        i_CountTo = CInt(sFromReg)
                    End If
                End If
            End If
        End If
	End Function
	Private Function IsValid_CountUpVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String) As Boolean
		Dim sFromReg As String
		Dim sUpCount As String
		b_UpCreated = False
		sUpCount = GetSetting(sAPP_NAME, sSEC_NAME, s_RegUpName, "")
		' A first digit of "0" would give a count shorter than three characters, which the length
		' check below rejects. Such a value is dropped and a fresh random start count is made
		' instead. So is a new count whose limit (count plus the free starts) would pass 999,
		' since the limit is stored as three digits. A new start count therefore lies between 100
		' and 980.
		Do 
			If sUpCount = vbNullString Then
				sUpCount = Initalize_CountUpVer2008
				b_UpCreated = True
			End If
			' The start count is taken from the value's fifth dash-separated segment; see
			' RetrieveUpCount.
			sFromReg = RetrieveUpCount(sUpCount)
			If Left(sFromReg, 1) = "0" Or (b_UpCreated And Val(sFromReg) + i_NumberOfFreeStartUps > 999) Then
				sUpCount = ""
			Else 
				Exit Do
			End If
		Loop 
		
		If Not IsNumeric(sFromReg) Then
			IsValid_CountUpVer2008 = False
		Else 
			If Not Len(sFromReg) = 3 Then
				IsValid_CountUpVer2008 = False
			Else 
				IsValid_CountUpVer2008 = True
				i_CountUp = CInt(sFromReg)
			End If
		End If
	End Function
	''' <summary>
	''' Reads the three digits that Initalize_CountToVer2008 and Save_CountToVer2008 write in
	''' reverse order, e.g. "9-1-5-..." gives "519".
	''' </summary>
	Private Function RetrieveToCount(ByVal sFromRegistry As String) As String
		'positions are 1,3,5
		RetrieveToCount = Mid(sFromRegistry, 5, 1) & Mid(sFromRegistry, 3, 1) & Mid(sFromRegistry, 1, 1)
	End Function
	''' <summary>
	''' Collects the fifth dash-separated segment and takes its characters 4, 1 and 7; a segment of
	''' "0475121" gives "501", matching the layout Save_CountUpVer2008 writes for "501".
	''' </summary>
	Private Function RetrieveUpCount(ByVal sFromRegistry As String) As String
		Dim bOnKeySection As Boolean
		Dim iPos As Integer
		Dim iCount As Integer
		Dim sBuildString As String
		Dim sASkey As String
		For iPos = 1 To Len(sFromRegistry)
			sASkey = Mid(sFromRegistry, iPos, 1)
			If sASkey = s_EDDelimiters Then
				iCount = iCount + 1
				' The fourth dash starts collection and the fifth ends it, so only the fifth
				' segment is gathered.
				If iCount = 4 Then
					bOnKeySection = True
				ElseIf iCount >= 5 Then 
					Exit For
				Else 
					'look for another dash
				End If
			ElseIf bOnKeySection Then 
				sBuildString = sBuildString & sASkey
			Else 
				'we are getting closer
			End If
		Next 
		RetrieveUpCount = Mid(sBuildString, 4, 1) & Mid(sBuildString, 1, 1) & Mid(sBuildString, 7, 1)
		
	End Function
	Private Function Initalize_CountToVer2008(ByVal iUpCount As Integer) As String
		Dim sToCount As String
		iUpCount = iUpCount + i_NumberOfFreeStartUps
		' With Option Strict Off the sum becomes its digit string, which is read as three
		' characters, last digit first.
		sToCount = iUpCount
		'reverses
		Initalize_CountToVer2008 = Mid(sToCount, 3, 1)
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & Mid(sToCount, 2, 1)
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & Mid(sToCount, 1, 1) & "-"
		' Everything after the first five characters is random filler that RetrieveToCount never
		' reads; letters and digits contain no dash, so the leading digits keep their positions.
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(5) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(3)
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(2) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(8) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(1) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(2)
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomLetters(2) & "-"
		Initalize_CountToVer2008 = Initalize_CountToVer2008 & ReturnRandomNumbers(1)
	End Function
	''' <summary>
	''' Same layout as Initalize_CountToVer2008 but from a count string; s_Count is read as three
	''' characters.
	''' </summary>
	Private Function Save_CountToVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String, ByVal s_Count As String)
		Dim sToCount As String
		'reverses
		sToCount = (Mid(s_Count, 3, 1))
		sToCount = sToCount & "-"
		sToCount = sToCount & (Mid(s_Count, 2, 1))
		sToCount = sToCount & "-"
		sToCount = sToCount & (Mid(s_Count, 1, 1)) & "-"
		sToCount = sToCount & ReturnRandomLetters(5) & "-"
		sToCount = sToCount & ReturnRandomNumbers(3)
		sToCount = sToCount & ReturnRandomLetters(2) & "-"
		sToCount = sToCount & ReturnRandomLetters(8) & "-"
		sToCount = sToCount & ReturnRandomNumbers(1) & "-"
		sToCount = sToCount & ReturnRandomNumbers(1) & "-"
		sToCount = sToCount & ReturnRandomNumbers(1) & "-"
		sToCount = sToCount & ReturnRandomNumbers(1) & "-"
		sToCount = sToCount & ReturnRandomLetters(1) & "-"
		sToCount = sToCount & ReturnRandomLetters(1) & "-"
		sToCount = sToCount & ReturnRandomLetters(1) & "-"
		sToCount = sToCount & ReturnRandomNumbers(2)
		sToCount = sToCount & ReturnRandomLetters(2) & "-"
		sToCount = sToCount & ReturnRandomNumbers(1)
		SaveSetting(sAPP_NAME, sSEC_NAME, s_RegToName, sToCount)
	End Function
	''' <summary>
	''' Random value in the same dash layout as Save_CountUpVer2008, so its fifth segment is a
	''' seven-digit random number from which a new start count is read.
	''' </summary>
	Private Function Initalize_CountUpVer2008() As String
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(1)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomLetters(3)
        Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(1)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
        Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(1)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomLetters(1)
        Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(3)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomLetters(1)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(2)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(3)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(4)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(7)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(2)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(4)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & "-"
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomNumbers(2)
		Initalize_CountUpVer2008 = Initalize_CountUpVer2008 & ReturnRandomLetters(11)
	End Function
	''' <summary>
	''' Hides the count's first digit at position 4, second at 1 and third at 7 of the fifth
	''' segment, with random digits between, which RetrieveUpCount reverses.
	''' </summary>
	Private Function Save_CountUpVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String, ByVal s_Count As String)
		Dim sUpCount As String
		sUpCount = sUpCount & ReturnRandomNumbers(1)
		sUpCount = sUpCount & ReturnRandomLetters(3)
        sUpCount = sUpCount & ReturnRandomNumbers(1)
		sUpCount = sUpCount & "-"
        sUpCount = sUpCount & ReturnRandomNumbers(1)
		sUpCount = sUpCount & ReturnRandomLetters(1)
        sUpCount = sUpCount & ReturnRandomNumbers(3)
		sUpCount = sUpCount & ReturnRandomLetters(1)
		sUpCount = sUpCount & ReturnRandomNumbers(2)
		sUpCount = sUpCount & "-"
		sUpCount = sUpCount & ReturnRandomNumbers(3)
		sUpCount = sUpCount & "-"
		sUpCount = sUpCount & ReturnRandomNumbers(4)
		sUpCount = sUpCount & "-"
		sUpCount = sUpCount & Mid(s_Count, 2, 1)
		sUpCount = sUpCount & ReturnRandomNumbers(2)
		sUpCount = sUpCount & Mid(s_Count, 1, 1)
		sUpCount = sUpCount & ReturnRandomNumbers(2)
		sUpCount = sUpCount & Mid(s_Count, 3, 1)
		sUpCount = sUpCount & "-"
		sUpCount = sUpCount & ReturnRandomNumbers(2)
		sUpCount = sUpCount & "-"
		sUpCount = sUpCount & ReturnRandomNumbers(4)
		sUpCount = sUpCount & "-"
		sUpCount = sUpCount & ReturnRandomNumbers(2)
		sUpCount = sUpCount & ReturnRandomLetters(11)
		SaveSetting(sAPP_NAME, sSEC_NAME, s_RegUpName, sUpCount)
	End Function
	''' <summary>
	''' Each case's range starts at the repeated-1 number of that width and ends at the all-9
	''' number; callers here ask for one to seven digits.
	''' </summary>
	Private Function ReturnRandomNumbers(ByVal iHowMany As Integer) As String
		Dim iLowRange As Integer
		Dim iHighRange As Integer
		Dim iRet As Integer
		Do
			Select Case iHowMany
				Case 1
					iLowRange = 1
					iHighRange = 9
				Case 2
					iLowRange = 11
					iHighRange = 99
				Case 3
					iLowRange = 111
					iHighRange = 999
				Case 4
					iLowRange = 1111
					iHighRange = 9999
				Case 5
					iLowRange = 11111
					iHighRange = 99999
				Case 6
					iLowRange = 111111
					iHighRange = 999999
				Case 7
					iLowRange = 1111111
					iHighRange = 9999999
				Case 8
					iLowRange = 11111111
					iHighRange = 99999999
				Case 9
					iLowRange = 111111111
					iHighRange = 999999999
				Case Else
					iLowRange = 111111111
					iHighRange = 999999999
			End Select
			iRet = RandomNumber(iLowRange, iHighRange)
		Loop Until Len(CStr(iRet)) = iHowMany
		ReturnRandomNumbers = CStr(iRet)
	End Function
	''' <summary>
	''' Draws from the minimum up to maximum plus minimum and retries until the result falls in the
	''' inclusive range, e.g. (65, 90) draws 65 to 155 and keeps only values up to 90.
	''' </summary>
	Private Function RandomNumber(ByVal iMinNo As Integer, ByVal iMaxNo As Integer) As Integer
		Dim iNumber As Integer
		Do 
			' Randomize reseeds from the system timer before every draw.
			Randomize()
            iNumber = CInt(Int(((iMaxNo + 1) * Rnd()) + iMinNo))
			If iNumber <= iMaxNo Then
				If iNumber >= iMinNo Then
					Exit Do
				End If
			End If
		Loop 
		RandomNumber = iNumber
	End Function
	
	Private Function ReturnRandomLetters(ByVal iHowMany As Integer) As String
		Dim i As Integer
		Dim iLoop As Integer
		Dim iCaps As Integer
        Dim sChar As String
        For i = 1 To iHowMany
            Do
                ' Chooses a case first, then a letter in ASCII 65 to 90 or 97 to 122.
                iCaps = RandomNumber(0, 1)
                If iCaps = 0 Then
                    iLoop = RandomNumber(65, 90)
                Else 
                    iLoop = RandomNumber(97, 122)
                End If
                sChar = Chr(iLoop)
                ' Output never contains the delimiter, so the dash counting in RetrieveUpCount is
                ' not thrown off by the filler.
                If sChar <> s_EDDelimiters Then Exit Do
            Loop 
            ReturnRandomLetters = ReturnRandomLetters & sChar
        Next 
	End Function
	
	Private Function File_Save(ByVal Filename As String, ByVal DataString As String)
		' The old file is deleted first; File.Delete does nothing when the file is absent, and
		' FileMode.Create writes the file anew.
		File_Delete((Filename))
		Dim WebFile As System.IO.FileStream = New System.IO.FileStream(Filename, System.IO.FileMode.Create)
		Dim OutFile As System.IO.StreamWriter = New System.IO.StreamWriter(WebFile)

        OutFile.Write(DataString)

		OutFile.Close()
		WebFile.Close()
	End Function
	
	Private Function File_Exists(ByVal Filename As String) As Boolean
		Return System.IO.File.Exists(Filename)
	End Function
	
	Private Sub File_Delete(ByVal Filename As String)
		System.IO.File.Delete(Filename)
	End Sub
	
	Private Function File_Read(ByVal Filename As String)
		Dim front As String
		' OpenOrCreate creates an empty file if none exists, so reading a missing file gives an
		' empty string.
		Dim WebFile As System.IO.FileStream = New System.IO.FileStream(Filename, System.IO.FileMode.OpenOrCreate)
		Dim ReadFile As System.IO.StreamReader = New System.IO.StreamReader(WebFile)
		front = ReadFile.ReadToEnd
		ReadFile.Close()
		WebFile.Close()
		Return front
	End Function
End Module
