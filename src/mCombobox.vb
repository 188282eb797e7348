Module mCombobox

    ''' <summary>
    ''' Appends the whole numbers i_From to i_To in order, each as its text, so that setting the
    ''' list's Text to "7" selects 7.
    ''' </summary>
    Public Sub PopulateWithNumerics(ByVal Combobox As ComboBox, ByVal i_From As Integer, ByVal i_To As Integer, _
                                    ByVal b_AsText As Boolean)
        Dim i As Integer
        Combobox.BeginUpdate()
        For i = i_From To i_To
            Combobox.Items.Add(CStr(i))
        Next
        Combobox.EndUpdate()
    End Sub

End Module
