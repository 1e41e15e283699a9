' A splash form that doubles as the upgrade screen. Clicking the purchase link swaps the splash
' labels for the ID number and three serial boxes, and opens the order page in the browser with
' the formatted ID. The serial is re-checked whenever a box loses focus or the enter link is
' clicked. Only a complete nine-character numeric entry equal to RunTimeSerialKeyNumber reveals
' the valid link, which saves the key and ends the program. The invalid and close links end the
' program without saving anything.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File
Imports Microsoft.VisualBasic.FileSystem

Public Class frmSpl_Basic
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private blnLoadOtherForm, blnUnloadForm As Boolean

    Private Sub lblBasic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblBasic.LinkClicked
        Me.Close()
    End Sub
    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        Call mBrowser._Open("http://www.jalveto.example")
    End Sub
    Private Sub lblPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPurchase.LinkClicked
        Dim strIDNumber As String
        strIDNumber = CStr(PROGRAM.IDNumber)
        ' Splits the ID into three-digit groups, so 123456789 becomes "123-456-789". Mid returns
        ' short or empty pieces for a shorter ID, so 12345 becomes "123-45-".
        strIDNumber = Mid(strIDNumber, 1, 3) & "-" & Mid(strIDNumber, 4, 3) & "-" & Mid(strIDNumber, 7, 3)

        lblBasic.Visible = False
        lblLoadDisplay.Visible = False
        lblJalveto.Visible = False

        lblIDTitle.Visible = True
        lblIDNumber.Visible = True
        lblSerialTitle.Visible = True
        lblEnter.Visible = True
        txtSerial_1.Visible = True
        txtSerial_2.Visible = True
        txtSerial_3.Visible = True
        lblIDNumber.Text = strIDNumber

        lblClose.Visible = True
        lblPurchase.Visible = False

        Call mBrowser._Open("http://countdown.jalveto.example/order.asp?ID=" & strIDNumber)
    End Sub
    Private Sub lblEnter_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEnter.LinkClicked
        CheckSerialKeyNumber()
    End Sub
    Private Sub CheckSerialKeyNumber()
        Const Yes As Boolean = True
        Dim SerialNumber As String

        SerialNumber = txtSerial_1.Text & txtSerial_2.Text & txtSerial_3.Text
        ' A partial entry hides both result links rather than reporting it as invalid, so the user
        ' is not warned while still typing.
        If SerialNumber.Length = 9 Then
            lblPurchase.Visible = False
            ' Once all nine characters are in, the purchase and close links are hidden, leaving
            ' the valid or invalid link as the only way on.
            lblClose.Visible = False

            ' IsNumeric guards the CDbl below, which would throw on non-numeric text.
            If IsNumeric(SerialNumber) = Yes Then
                ' The comparison is numeric rather than textual, so leading zeros in the boxes do
                ' not affect the match.
                If RunTimeSerialKeyNumber = CDbl(SerialNumber) Then
                    lblSerialInvalid.Visible = False
                    lblSerialValid.Visible = True
                Else
                    lblSerialValid.Visible = False
                    lblSerialInvalid.Visible = True
                End If
            Else
                lblSerialValid.Visible = False
                lblSerialInvalid.Visible = True
            End If
        Else
            lblSerialValid.Visible = False
            lblSerialInvalid.Visible = False
        End If
    End Sub
    Private Sub txtSerial_A_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerial_1.Leave, txtSerial_2.Leave, txtSerial_3.Leave
        Call CheckSerialKeyNumber()
    End Sub
    Private Sub lblSerialValid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialValid.LinkClicked
        ' SaveSetting writes the key into the per-user Visual Basic settings store before the
        ' program terminates.
        SaveSetting("Jalveto", "Countdown_2_0", "Godget", CStr(RunTimeSerialKeyNumber))

        MsgBox("Congratulations, you have upgraded to Countdown PRO 2.0! " & mNewLine_Tab.NL(2) & "Program will shut down in order to operate properly.", MsgBoxStyle.Exclamation, "Upgrade Complete!")

        End
    End Sub
    Private Sub lblSerialInvalid_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSerialInvalid.LinkClicked
        End
    End Sub
    Private Sub lblClose_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClose.LinkClicked
        End
    End Sub

End Class
