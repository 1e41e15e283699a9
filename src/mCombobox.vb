Module mCombobox

    'lists every number from iFrom to iTo; with bClear the old items go first
    Public Function PopulateWithNumerics(ByVal Combobox As Object, ByVal iFrom As Integer, ByVal iTo As Integer, ByVal bClear As Boolean)
        If bClear = True Then Combobox.Items.Clear()
        For i As Integer = iFrom To iTo
            Combobox.Items.Add(CStr(i))
        Next
    End Function

End Module
