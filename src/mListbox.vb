''' <summary>
''' Late-bound ListBox helpers: clear the selection, read the selected item, drop items matching a
''' string by rebuilding the list, add month names.
''' </summary>
Module mListbox
#Region " mListbox "
    Function ClearSelection(ByVal Listbox)
        Dim i As Integer

        For i = 0 To Listbox.Items.Count - 1
            Listbox.SetSelected(i, False)
        Next
    End Function
    Function SelectedText(ByVal Listbox) As String
        ' With nothing selected SelectedIndex is -1, which is not a valid item index.
        SelectedText = Listbox.Items.Item(Listbox.SelectedIndex)
    End Function
    Function RemoveItem(ByVal ListBox As Object, ByVal RemoveFromList As String)
        Dim lastIndex As Integer = ListBox.Items.Count - 1
        ' Holds lastIndex+1 slots; an empty list gives lastIndex -1 and a zero-length array.
        Dim temparray(lastIndex) As Object
        Dim i As Integer

        For i = 0 To lastIndex
            temparray(i) = ListBox.Items.Item(i)
        Next
        ListBox.Items.Clear()
        For i = 0 To lastIndex
            ' Every match is dropped, so items "A","B","A" minus "A" leave only "B".
            If temparray(i) <> RemoveFromList Then ListBox.Items.Add(temparray(i))
        Next
    End Function
    Function PopulateWithMonths(ByVal Listbox)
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
#End Region
End Module
