' Shows the trial screen, where the user picks the free or PRO mode or starts a purchase. The two
' link choices set the global flags gb_UserChoseToUsePRO and gb_UserChoseToUseFree and close the
' form. The purchase link reveals a three-part serial entry, shows the formatted ID and opens the
' order page. Each serial field's Leave event and the enter link run the same validation. A valid
' key can then be saved before the process ends. A timer started by Button1 repeatedly runs
' UseTrialVersion and clears two stored settings each time the trial count reaches 35.
Option Strict On
Option Explicit On 
Public Class frmSpl_Trial
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private blnLoadOtherForm As Boolean
    Private blnUnloadForm As Boolean
    ''' <summary>
    ''' Counts the reset rounds shown as "n out of 250". It starts at 1, so the first reset displays
    ''' 2 and the timer stops after 249 resets.
    ''' </summary>
    Private i_TCounter As Integer = 1

    Private Sub lblBasic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblBasic.LinkClicked
        ' Both flags are set together so that exactly one choice reads as true once the form
        ' closes.
        gb_UserChoseToUsePRO = False
        gb_UserChoseToUseFree = True

        Me.Close()

    End Sub
    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked

        mBrowser._Open("http://www.jalveto.example")

    End Sub
    Private Sub lblActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblTry.LinkClicked

        '----> Choosing PRO version.
        gb_UserChoseToUsePRO = True
        gb_UserChoseToUseFree = False

        Me.Close()

    End Sub
    ''' <summary>
    ''' Works in two stages keyed on the link's own text. The first click switches to serial entry
    ''' and relabels the link. The second click sees "Close Application" and ends the process at
    ''' once, skipping form closing events.
    ''' </summary>
    Private Sub lblPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPurchase.LinkClicked

        '================================================================================
        '================================================================================
        If lblPurchase.Text = "Close Application" Then

            '----> Exit application.
            End

        Else

            '----> Hide other objects.
            lblTry.Visible = False
            lblBasic.Visible = False
            lblLoadDisplay.Visible = False
            lblJalveto.Visible = False
            Panel1.Visible = False

            '----> Show.
            lblIDTitle.Visible = True
            lblIDNumber.Visible = True
            lblSerialTitle.Visible = True
            lblEnter.Visible = True
            txtSerial_1.Visible = True
            txtSerial_2.Visible = True
            txtSerial_3.Visible = True

            '----> Format ID number and display.
            Dim str_IDnumber As String = CStr(PROGRAM.IDNumber)
            ' Splits the ID into three-digit groups, for example 123456789 becomes "123-456-789".
            ' A shorter ID such as 1234567 gives "123-456-7", and digits past the ninth are
            ' dropped.
            str_IDnumber = Mid(str_IDnumber, 1, 3) & "-" & Mid(str_IDnumber, 4, 3) & "-" & Mid(str_IDnumber, 7, 3)
            lblIDNumber.Text = str_IDnumber

            '----> Change instructions.
            lblPurchase.Text = "Close Application"

            '----> Open Web page.
            mBrowser._Open("http://countdown.jalveto.example/order.asp?ID=" & str_IDnumber)

        End If
        '================================================================================
        '================================================================================

    End Sub
    Private Sub lblEnter_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEnter.LinkClicked

        Call CheckSerialKeyNumber()

    End Sub
    Private Sub CheckSerialKeyNumber()

        '------------------------------------------------------------
        'When a serial # is entered, the program checks to see if it
        'is valid.  It needs exactly 9 characters and compares them
        'with the expected serial key number.
        '------------------------------------------------------------
        Dim blnIsNumeric As Boolean = True
        ' The three boxes are joined with no separator, so the split between them does not matter,
        ' only the total.
        Dim dec_SerialNumber As String = (txtSerial_1.Text & txtSerial_2.Text & txtSerial_3.Text)

        '----> Only continue if 9 characters.
        If dec_SerialNumber.Length = 9 Then

            ' Once nine characters are present, the purchase link is hidden for good, and the
            ' Close Application option goes with it.
            lblPurchase.Visible = False

            ' IsNumeric also accepts forms such as signs, decimals or exponents, so a
            ' nine-character string that is not nine digits can still reach the comparison.
            If IsNumeric(dec_SerialNumber) = blnIsNumeric Then

                ' The key is compared as a Double, so leading zeros are ignored, for example
                ' "000012345" matches 12345.
                If RunTimeSerialKeyNumber = CType(dec_SerialNumber, Double) Then

                    '----> Hide msg.
                    lblSerialInvalid.Visible = False
                    lblSerialValid.Visible = True

                Else

                    '----> Hide msg.
                    lblSerialValid.Visible = False
                    lblSerialInvalid.Visible = True

                End If

            Else

                '----> Hide msg.
                lblSerialValid.Visible = False
                lblSerialInvalid.Visible = True

            End If

            '----> No numbers, remove message.
        Else

            ' Any length other than nine, shorter or longer, clears both result links rather than
            ' showing invalid.
            lblSerialValid.Visible = False
            lblSerialInvalid.Visible = False

        End If

    End Sub
    Private Sub txtSerial_A_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerial_1.Leave, _
                                                                                                txtSerial_2.Leave, _
                                                                                                txtSerial_3.Leave


        Call CheckSerialKeyNumber()

    End Sub
    ''' <summary>
    ''' Stores the run-time key as text under the "Godget" setting, then ends the process so the
    ''' next start reads it.
    ''' </summary>
    Private Sub lblSerialValid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialValid.LinkClicked

        '-----> Save key.
        SaveSetting("Jalveto", _
                    "Countdown_2_0", _
                    "Godget", _
                    CStr(RunTimeSerialKeyNumber))

        '----> Message.
        MsgBox("Congratulations, you have upgraded to Countdown PRO 2.0! " & NL(2) & "Program will shut down in order to operate properly.", MsgBoxStyle.Exclamation, "Upgrade Complete!")

        '----> Close app so we can load the PRO version.
        End

    End Sub
    ''' <summary>
    ''' Clicking the invalid message simply ends the process.
    ''' </summary>
    Private Sub lblSerialInvalid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialInvalid.LinkClicked

        End

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Starts the repeated trial test; only reaching the round limit in the tick handler stops
        ' it again.
        Timer1.Enabled = True

    End Sub
    Private Sub tmrTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Runs the trial logic on every tick and then shows the resulting global counters.
        Call UseTrialVersion()

        Label1.Text = "Count: " & CStr(gi_TrialCount) & " Left: " & CStr(gi_TrialCountLeft)

        ' The reset happens only when the count is exactly 35, so any count that skips past 35
        ' never triggers it.
        If gi_TrialCount = 35 Then

            i_TCounter += 1
            Me.Label2.Text = CStr(i_TCounter) & " out of 250"

            '-----> Reset saved settings.
            SaveSetting("Jalveto", _
                        "Countdown_2_0", _
                        "Gedget", _
                        String.Empty)

            SaveSetting("Jalveto", _
                        "Countdown_2_0", _
                        "Gidget", _
                        String.Empty)

            ' Checked after the increment, so the timer stops on the tick that brings the counter
            ' to 250.
            If i_TCounter >= 250 Then

                Timer1.Enabled = False

            End If

        End If

    End Sub

End Class
