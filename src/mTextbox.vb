''' <summary>
''' Text box helpers that find a box by name on a form, select all its text and test it for blank
''' text.
''' </summary>
Module mTextbox
	
	Public Function PassControl(o_Form As Object, s_Name As String) As Control
	Dim MyControl As Control
	For Each MyControl In o_Form.Controls
		If TypeOf (MyControl) Is TextBox And MyControl.Name = s_Name Then Return MyControl
	Next
	Return Nothing
	End Function
	
	Public Function HighlightText(TextBox)
		TextBox.Select()
		TextBox.SelectionStart = 0
		TextBox.SelectionLength = TextBox.Text.Length
	End Function
	
	Public Function IsEmpty(Textbox) As Boolean
		
		' Writes the trimmed text back into the box, so this check also changes its content.
		Textbox.text = Textbox.Text.Trim()
		If Textbox.TextLength = 0 Then Return True
		Return False
		
	End Function
	
End Module
