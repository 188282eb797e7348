''' <summary>
''' String helpers for blank and extension checks, space removal, fixed-width padding and splitting
''' slash-separated dates into numbers. A "^"-separated field reader keeps an array and a position
''' that the write-only property loads and resets, and Sequential_Get_Field then walks them in
''' order.
''' </summary>
Module mString
		
	Public Function IsEmpty(StrBuf As String) As Boolean
        If StrBuf = String.Empty Then Return True
        
        ' Text made only of whitespace counts as empty once trimmed.
        StrBuf = StrBuf.Trim()
		If Len(StrBuf) = 0 Then Return True
		Return False
	 
    End Function
	
	Public Function CheckExtension(sText As String, sExtension As String) As Boolean
		
		sExtension = Trim(sExtension)
		sExtension = UCase(sExtension)
		
		If Left(sExtension, 1) = "."  Then
		
		Else
		
			' Adds the missing dot, so "txt" and ".TXT" both match "a.txt", compared in upper case
			' over its last four characters.
			sExtension = "." & sExtension
			
		End If
		
		Dim t_sText As String
		t_sText = Right(sText, Len(sExtension))
		t_sText = UCase(t_sText)
		
		If sExtension = t_sText Then Return True
		Return False
	
	End Function
	
	Public Function ElimLeadAndTrailSpace(sText As String) As String
	Dim y As Integer
	
	For y = 1 To Len(sText)
	
		Dim lookChar As String
		lookChar = Mid(sText, y, 1)
		If lookChar = " " Then
		
		Else
			' Drops every space, inner ones included: "a b " gives "ab".
			ElimLeadAndTrailSpace = ElimLeadAndTrailSpace & lookChar
		End If
	Next
	
		
	End Function
	
	Public Function FormatWithLength(sText As String, iCharLength As Integer) As String
	
		Dim i As Integer
		Dim y As Integer = Len(sText)
	
		If y >= iCharLength Then
			FormatWithLength = Left(sText, iCharLength)
			Exit Function
		End If
	
	
		FormatWithLength = sText
		' Pads with spaces, so "abc" at width 5 gives "abc  "; longer text was already cut to
		' iCharLength above.
		For i = (y + 1) To iCharLength
			
			FormatWithLength = FormatWithLength & " "
			
		Next
	
	End Function
	
	Function ReturnMonthFromDate(sDate As String) As Integer
	
		Dim i As Integer
		Dim y As Integer
		Dim sHold As String
	
		y = Len(sDate)
		For i = 1 To y
	
			Dim lChar As String
			lChar = Mid(sDate, i, 1)
			' The month is the text before the first "/": "11/22/33" gives 11, and text with no
			' slash gives -1.
			If lChar = "/" Then Return CInt(sHold)
			sHold = sHold & lChar
			
		Next
	
		Return - 1
	
	End Function
	
	Function ReturnDayFromDate(sDate As String) As Integer
	
		Dim i As Integer
		Dim y As Integer = Len(sDate)
		Dim sHold As String
		Dim iLook As Integer
		Dim bLook As Boolean
	
		For i = 1 To y
	
			Dim lChar As String
			lChar = Mid(sDate, i, 1)
	
			If lChar = "/" Then
				iLook = iLook + 1
				If iLook = 1 And bLook = False Then bLook = True
				' The day is the text between the first and second "/": "11/22/33" gives 22, and
				' fewer than two slashes gives -1.
				If iLook = 2 Then Return CInt(sHold)
			Else
				If bLook Then sHold = sHold & lChar
			End If
		Next
	
		Return - 1
	
	End Function
	
	Function ReturnYearFromDate(sDate As String) As Integer
	
		Dim i As Integer
		Dim y As Integer = Len(sDate)
		Dim sHold As String
		Dim iLook As Integer
		Dim bLook As Boolean
	
		For i = 1 To y
	
			Dim lChar As String
			lChar = Mid(sDate, i, 1)
	
			If lChar = "/" Then
				iLook = iLook + 1
				If iLook = 2 And bLook = False Then bLook = True
			Else
				' Collects every non-slash character after the second "/", so "11/22/33" gives 33.
				If bLook Then sHold = sHold & lChar
			End If
		Next
	
		If bLook = False Then
			Return - 1
		Else
			Return CInt(sHold)
		End If
	
	End Function
    
	' The field reader: Sequential_Get_Field_String is the "^"-separated text to read, and each
	' call to Sequential_Get_Field returns its next field, from the first on.
	Private a_Fields() As String
	Private i_NextField As Integer
	
	Public WriteOnly Property Sequential_Get_Field_String() As String
		Set(ByVal Value As String)
			' Loading new text restarts reading from the first field.
			a_Fields = Split(Value, "^")
			i_NextField = 0
		End Set
	End Property
	
	Public Function Sequential_Get_Field() As String
		i_NextField = i_NextField + 1
		Return a_Fields(i_NextField - 1)
	End Function
	
	''' <summary>
	''' The number of "^"-separated fields: "a^^b" has three, and an empty text has none.
	''' </summary>
	Public Function Get_FieldCount(ByVal sText As String) As Integer
		If sText = String.Empty Then Return 0
		' Counts carets by the length lost when they are removed: "a^^b" is 4 minus 2, plus 1.
		Return Len(sText) - Len(Replace(sText, "^", "")) + 1
	End Function
	
End Module
