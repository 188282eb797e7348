''' <summary>
''' Late-bound list box helpers that clear the selection, read the selected entry, remove entries by
''' value and add month names, each working directly on the control's Items.
''' </summary>
Module mListbox
		
	Function ClearSelection(Listbox) As Object
		
		If Listbox.Items.Count - 1 >= 0 Then
			Dim i As Integer
			For i = 0 To Listbox.Items.Count - 1
	
				Listbox.SetSelected(i, False)
				
			Next 
		End If
	
	End Function
	
	Public Function SelectedText(Listbox) As String
	
		' Needs a selection, since it reads the entry at SelectedIndex.
		SelectedText = Listbox.Items.Item(Listbox.SelectedIndex)
	
	End Function
	
	Public Function RemoveItem(ListBox As Object, RemoveFromList As String)
	
		Dim Position1 As Integer
		Position1 = ListBox.Items.Count - 1
	
		Dim ArrayCopy(Position1) As Object
		'Create an array to capture the
		'entries

		Dim iHold As Integer
		For iHold = 0 To Position1
			ArrayCopy(iHold) = ListBox.Items.Item(iHold)
		Next 
	
		ListBox.Items.Clear()
		'Empty the list box items
		For iHold = 0 To Position1
			' Entries are copied first and then all but the matches are re-added, so every
			' duplicate of RemoveFromList goes and the rest keep their order.
			If ArrayCopy(iHold) <> RemoveFromList Then
	
				ListBox.Items.Add(ArrayCopy(iHold))
	
			End If 
		Next 
		'Restore the list,
	End Function
	
	Public Function PopulateWithMonths(Listbox)
	
		' Names are appended after any existing entries; nothing is cleared first.
		Listbox.Items.Add("January")
		Listbox.Items.Add("February")
		Listbox.Items.Add("March")
		Listbox.Items.Add("April")
		Listbox.Items.Add("May")
		Listbox.Items.Add("June")
		Listbox.Items.Add("July")
		Listbox.Items.Add("August")
		Listbox.Items.Add("September")
		Listbox.Items.Add("October")
		Listbox.Items.Add("November")
		Listbox.Items.Add("December")
	
	End Function
End Module
