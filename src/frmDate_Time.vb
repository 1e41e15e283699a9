' Edits the hour, minute and am/pm of one reminder in SS_DTAD, picked by R_gi_ReminderNumber. Load
' copies the stored values into the controls, and the TextChanged handlers revert any bad entry to
' the last accepted value. The link click writes the controls back to the entry and closes the
' form.
Option Explicit On 

Imports System.io
Imports System.Data.OleDb
Public Class frmDate_Time
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Last accepted hour and minute, used to revert rejected input; both start at 0.
    ''' </summary>
    Dim i_Hour As Integer
    Dim i_Minute As Integer

    Private Sub frmDate_Time_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i_index As Integer

        ' reminder number set in mGlobals
        i_index = R_gi_ReminderNumber
        cboAMPM.Items.Add("am")
        cboAMPM.Items.Add("pm")
        ' Setting these boxes fires their TextChanged handlers, which store the loaded values in
        ' i_Hour and i_Minute if they pass the range checks.
        txtHour.Text = SS_DTAD(i_index).Hour
        txtMin.Text = SS_DTAD(i_index).Minute
        cboAMPM.Text = SS_DTAD(i_index).AMPM
    End Sub

    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        Dim i_index As Integer

        ' reminder number set in mGlobals
        i_index = R_gi_ReminderNumber
        ' The values are written back without further checks, so they rely on the TextChanged
        ' validation.
        SS_DTAD(i_index).Hour = txtHour.Text
        SS_DTAD(i_index).Minute = txtMin.Text
        SS_DTAD(i_index).AMPM = cboAMPM.Text
        Me.Close()

    End Sub

    Private Sub txtMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMin.TextChanged

        Dim b_restore As Boolean
        Dim s_msg As String

        b_restore = False
        ' Numeric Entries Only
        s_msg = txtMin.Text
        If Not IsNumeric(s_msg) Then
            ' Restoring the old value fires this handler again; that text is numeric and in range,
            ' so the handler stops after that pass.
            txtMin.Text = i_Minute
            b_restore = True
        Else
            '   09/14/2003
            If (CDbl(txtMin.Text) > 59) Or (CDbl(txtMin.Text) < 0) Then
                txtMin.Text = i_Minute
                b_restore = True
            Else
                i_Minute = s_msg
            End If
        End If
        If b_restore = True Then HighlightText(txtMin)
    End Sub

    Private Sub txtHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHour.TextChanged
        Dim b_restore As Boolean
        Dim s_msg As String

        b_restore = False

        ' Numeric Entries Only
        s_msg = txtHour.Text
        If Not IsNumeric(s_msg) Then
            txtHour.Text = i_Hour
            b_restore = True
        Else
            '   09/14/2003
            If (CDbl(txtHour.Text) > 12) Or (CDbl(txtHour.Text) < 1) Then
                txtHour.Text = i_Hour
                b_restore = True
            Else
                i_Hour = s_msg
            End If
        End If
        If b_restore = True Then HighlightText(txtHour)
    End Sub

    Private Sub txtMin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMin.Leave
        Dim m As String

        m = txtMin.Text
        ' if min is one digit, adjust to two digits with a leading 0
        If Len(m) = 1 Then
            m = "0" & m
            txtMin.Text = m
        End If
    End Sub

End Class
