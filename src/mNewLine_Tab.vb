''' <summary>
''' Build strings of repeated newlines or tabs for composing text.
''' </summary>
Module mNewLine_Tab

#Region " mNewLine_Tab "

    Function NL(Optional ByVal NumberOfLines As Double = 1) As String
        Dim i As Double

        ' Counts of 2.5 yield two; zero or less returns Nothing.
        For i = 1 To NumberOfLines
            NL = NL & vbNewLine
        Next
    End Function

    Function Tab(Optional ByVal NumberOfTabs As Double = 1) As String
        Dim i As Double
        For i = 1 To NumberOfTabs
            Tab = Tab & vbTab
        Next
    End Function

#End Region

End Module
