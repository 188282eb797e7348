''' <summary>
''' Build strings of repeated line breaks or tabs; for example, NL(3) joins three vbNewLine values.
''' </summary>
Module mNewLine_Tab
	
	Public Function NL(Optional NumberOfLines As Double = 1) As String
	
		Dim i As Double
		For i = 1 To NumberOfLines
			NL = NL & vbNewLine
		Next
		
	End Function
	
	Public Function Tab(Optional NumberOfTabs As Double = 1) As String
	
		Dim i As Double
		For i = 1 To NumberOfTabs
			Tab = Tab & vbTab
		Next
		
	End Function
	
End Module
