Module mTextbox

    'highlights the textbox
    Public Function HighlightText(ByVal TextBox As Object)

        TextBox.Select()
        TextBox.SelectionStart = 0
        TextBox.SelectionLength = TextBox.Text.Length

    End Function

    'returns true if empty
    Public Function IsEmpty(ByVal Textbox As Object) As Boolean

        ' The trimmed text is written back, so this check also removes surrounding spaces from the
        ' box itself.
        Textbox.Text = Textbox.Text.Trim()

        If Textbox.TextLength = 0 Then
            IsEmpty = True
        Else
            IsEmpty = False
        End If

    End Function


    'Function that looks up a TextBox on a form by its control name and returns it
    'as a Control. This in turn allows an instantaneous assignment of Properties
    'for the Control type such as "PassControl(t_Object, s_Name).Visible = True".
    'Pitfall: Requires a Persistent Controlname.

    Public Function PassControl(ByVal o_Form As Object, ByVal s_Name As String) As Control
        Dim oControl As Control

        ' Only the form's direct Controls are searched, so a TextBox inside a panel or group box
        ' is not found.
        For Each oControl In o_Form.Controls
            If TypeOf (oControl) Is TextBox Then
                If oControl.Name = s_Name Then
                    Return oControl
                End If
            End If
        Next
        Return Nothing
    End Function

End Module
