' Lets the user choose on which weekdays an alarm fires. On load, the seven day flags of entry
' A_gi_AlarmNumber in ScreenShot.SS_ALAD are copied into the day checkboxes. On closing, they are
' written back from those checkboxes. The four link labels each set exactly one mode flag and then
' call Label_LinkClicked. That method rebuilds a staging array for the mode and pushes it onto the
' checkboxes, so a shortcut only reaches the alarm data through the Closing write-back.
Option Strict Off
Option Explicit On

Public Class frmAlarm_DayNotify

#Region "Variables"

    ''' <summary>
    ''' Declared with upper bound 7, so it holds indices 0 to 7. Indices 1 to 7 map to Monday
    ''' through Sunday, and index 0 is never read or written.
    ''' </summary>
    Private b_Checkboxes(7) As Boolean

    ''' <summary>
    ''' Mode flags set by the link handlers, which set exactly one of the four to True before each
    ''' Label_LinkClicked call.
    ''' </summary>
    Private b_Today As Boolean
    Private b_Daily As Boolean
    Private b_Weekday As Boolean
    Private b_Weekend As Boolean

#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Form Events"

    Private Sub frmAlarm_DayNotify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing reads A_gi_AlarmNumber again, so the global must keep the same value while the
        ' form is open or the edits land on a different alarm entry.
        Dim i_Number As Integer = A_gi_AlarmNumber

        chkMonday.Checked = ScreenShot.SS_ALAD(i_Number).Monday
        chkTuesday.Checked = ScreenShot.SS_ALAD(i_Number).Tuesday
        chkWednesday.Checked = ScreenShot.SS_ALAD(i_Number).Wednesday
        chkThursday.Checked = ScreenShot.SS_ALAD(i_Number).Thursday
        chkFriday.Checked = ScreenShot.SS_ALAD(i_Number).Friday
        chkSaturday.Checked = ScreenShot.SS_ALAD(i_Number).Saturday
        chkSunday.Checked = ScreenShot.SS_ALAD(i_Number).Sunday
    End Sub

    Private Sub frmAlarm_DayNotify_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim i_Number As Integer = A_gi_AlarmNumber

        ' Runs on every close with no cancel check, so link shortcuts and manual checkbox changes
        ' alike are saved into the alarm entry.
        ScreenShot.SS_ALAD(i_Number).Monday = chkMonday.Checked
        ScreenShot.SS_ALAD(i_Number).Tuesday = chkTuesday.Checked
        ScreenShot.SS_ALAD(i_Number).Wednesday = chkWednesday.Checked
        ScreenShot.SS_ALAD(i_Number).Thursday = chkThursday.Checked
        ScreenShot.SS_ALAD(i_Number).Friday = chkFriday.Checked
        ScreenShot.SS_ALAD(i_Number).Saturday = chkSaturday.Checked
        ScreenShot.SS_ALAD(i_Number).Sunday = chkSunday.Checked
    End Sub

#End Region

#Region "Functions - Label_LinkClicked"

    Private Sub Label_LinkClicked()
        Dim b_ReturnVal As Boolean = True
        Dim str_Check As String

        ' Clearing first keeps an earlier mode from leaking through. For example, Weekend clicked
        ' after Daily leaves only Saturday and Sunday checked, not all seven.
        InitializeCheckboxes()

        ' The result is matched against English day names. Any other string, such as a localized
        ' name, matches no Case and leaves every day unchecked in Today mode.
        str_Check = DayName()

        ' Because the handlers raise only one flag, the first matching branch is the only one that
        ' could also have been true, so the ElseIf order never changes the outcome.
        If b_Today = b_ReturnVal Then
            Select Case str_Check
                Case "Monday"
                    b_Checkboxes(1) = True
                Case "Tuesday"
                    b_Checkboxes(2) = True
                Case "Wednesday"
                    b_Checkboxes(3) = True
                Case "Thursday"
                    b_Checkboxes(4) = True
                Case "Friday"
                    b_Checkboxes(5) = True
                Case "Saturday"
                    b_Checkboxes(6) = True
                Case "Sunday"
                    b_Checkboxes(7) = True
            End Select

        ElseIf b_Daily = b_ReturnVal Then
            b_Checkboxes(1) = True
            b_Checkboxes(2) = True
            b_Checkboxes(3) = True
            b_Checkboxes(4) = True
            b_Checkboxes(5) = True
            b_Checkboxes(6) = True
            b_Checkboxes(7) = True

        ElseIf b_Weekday = b_ReturnVal Then
            b_Checkboxes(1) = True
            b_Checkboxes(2) = True
            b_Checkboxes(3) = True
            b_Checkboxes(4) = True
            b_Checkboxes(5) = True

        ElseIf b_Weekend = b_ReturnVal Then
            b_Checkboxes(6) = True
            b_Checkboxes(7) = True
        End If

        ' Overwrites whatever the user had ticked by hand with the staged pattern.
        AssignCheckToBox()
    End Sub

#End Region

#Region "Functions - Initialize / Assign Check"

    Private Sub InitializeCheckboxes()
        b_Checkboxes(1) = False
        b_Checkboxes(2) = False
        b_Checkboxes(3) = False
        b_Checkboxes(4) = False
        b_Checkboxes(5) = False
        b_Checkboxes(6) = False
        b_Checkboxes(7) = False
    End Sub

    Private Sub AssignCheckToBox()
        ' Index 1 maps to Monday, and so on through index 7 for Sunday, the same order
        ' Label_LinkClicked fills.
        chkMonday.Checked = b_Checkboxes(1)
        chkTuesday.Checked = b_Checkboxes(2)
        chkWednesday.Checked = b_Checkboxes(3)
        chkThursday.Checked = b_Checkboxes(4)
        chkFriday.Checked = b_Checkboxes(5)
        chkSaturday.Checked = b_Checkboxes(6)
        chkSunday.Checked = b_Checkboxes(7)
    End Sub

#End Region

#Region "Link Label"

    Private Sub lblDaily_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDaily.LinkClicked
        b_Today = False : b_Daily = True : b_Weekday = False : b_Weekend = False
        Label_LinkClicked()
    End Sub

    Private Sub lblToday_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblToday.LinkClicked
        b_Today = True : b_Daily = False : b_Weekday = False : b_Weekend = False
        Label_LinkClicked()
    End Sub

    Private Sub lblWeekday_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblWeekday.LinkClicked
        b_Today = False : b_Daily = False : b_Weekday = True : b_Weekend = False
        Label_LinkClicked()
    End Sub

    Private Sub lblWeekend_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblWeekend.LinkClicked
        b_Today = False : b_Daily = False : b_Weekday = False : b_Weekend = True
        Label_LinkClicked()
    End Sub

#End Region

End Class
