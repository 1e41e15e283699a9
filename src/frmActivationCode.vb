' Builds an activation code and a ready-to-send customer e-mail from a nine-digit ID typed across
' three text boxes. Every change in any of the boxes reruns the calculation, which does nothing
' until the joined text is exactly nine characters. The clear button empties every field and
' returns focus to the first box.
Option Explicit On 

Public Class frmActivationCode
    Inherits System.Windows.Forms.Form

    Private Sub lblURL_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub lblPurchase_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Runs for each of the three ID boxes, so partial entry is common and simply returns early;
    ''' output is produced only for a full nine-character numeric ID.
    ''' </summary>
    Private Sub txtID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtID_1.TextChanged, txtID_2.TextChanged, txtID_3.TextChanged
        Dim strTemp As String
        Dim dAction  As Double
        Dim iCtr As Integer
        Dim sArrayID(9) As String
        Dim sBuff As String

        strTemp = txtID_1.Text & txtID_2.Text & txtID_3.Text

        'Make sure length is correct.
        If Len(strTemp) <> 9 Then Exit Sub

        'Make sure number is numeric.
        If Not IsNumeric(strTemp) Then
            MsgBox("ID must be numeric!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End If

        'Get individual digits.
        For iCtr = 1 To 9
            ' Digits go into slots 1 to 9 to match Mid's one-based positions, and slot 0 stays
            ' unused.
            sArrayID(iCtr) = Mid$(strTemp, iCtr, 1)
        Next iCtr

        'Get action number.
        dAction = CDbl(sArrayID(5) & sArrayID(2) & sArrayID(5) & sArrayID(1) & _
                    sArrayID(8) & sArrayID(9) & sArrayID(2) & sArrayID(9) & _
                    sArrayID(9))

        'It was said that action earlier so divde by two.
        dAction = dAction / 2

        'Add value to make more difficult.
        dAction = dAction * 7223.784

        'Get activation number and display.
        sBuff = Strings.Left(CStr(dAction), 9)
        ' Continuing the example, 525189299 / 2 = 262594649.5, and times 7223.784 that is about
        ' 1896927027543.71, whose first nine characters give 189692702; a result string shorter
        ' than nine characters is taken whole.
        txtActivation.Text = sBuff

        'Parse Email
        txtEmail.Text = "Thank you for purchasing Countdown PRO."
        txtEmail.Text &= NL(2)
        ' Splits the code into three groups of three, so 189692702 shows as 189-692-702.
        txtEmail.Text = txtEmail.Text & "YOUR ACTIVATION CODE IS: " & Strings.Left(sBuff, 3) & "-" & _
                        Mid(sBuff, 4, 3) & "-" & Mid(sBuff, 7, 3)
        txtEmail.Text &= NL(3)
        txtEmail.Text &= "In order to activate Countdown PRO follow these steps:"
        txtEmail.Text &= NL(2)
        txtEmail.Text &= "1> Open Countdown Basic."
        txtEmail.Text &= NL(2)
        txtEmail.Text &= "2> Click on 'Order Countdown PRO now...' link on bottom of screen."
        txtEmail.Text &= NL(2)
        txtEmail.Text &= "3> On bottom of where three text boxes are located enter the activation code."
        txtEmail.Text &= NL(2)
        txtEmail.Text &= "4> If entered correct, blue link will pop up below."
        txtEmail.Text &= NL(2)
        txtEmail.Text &= "5> Click on link, PRO will be activated."
        txtEmail.Text &= NL(2)
        txtEmail.Text &= "If you have any issues regarding activation please e-mail support at " & _
                         "support@vendor.example. Include in the e-mail the name, e-mail address, " & _
                         "and ID Number used to activate the application."

        'Highlight the textbox.
        mTextbox.HighlightText(txtEmail)
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        txtID_1.Text = String.Empty
        txtID_2.Text = String.Empty
        txtID_3.Text = String.Empty
        txtActivation.Text = String.Empty
        txtEmail.Text = String.Empty
        ' Focus returns to the first ID box so a new ID can be typed at once.
        txtID_1.Select()
    End Sub
End Class
