''' <summary>
''' Lets the user pick a date from month, day and year combo boxes or from a month calendar, and
''' saves it when the Change link is clicked. With gb_FromDateForm False, Load fills the combos from
''' reminder entry SS_DTAD(R_gi_ReminderNumber) and the result is written back there. Otherwise the
''' result goes to the gi_frmDate_Date_Month/Day/Year globals and the combo option is disabled.
''' </summary>
Public Class frmDate_Date

    ''' <summary>
    ''' True only while Load runs, so cboMonth_SelectedIndexChanged ignores the change events that
    ''' Load's own assignments raise.
    ''' </summary>
    Private b_FormLoading As Boolean

    Private Sub frmDate_Date_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        b_FormLoading = True

        If gb_FromDateForm = False Then
            Dim li_ReminderNumber As Integer = R_gi_ReminderNumber

            cboMonth.Items.Clear()
            mListbox.PopulateWithMonths(cboMonth)
            mCombobox.PopulateWithNumerics(cboYear, mDateTime.SystemYear(), mDateTime.SystemYear() + 100, True)

            ' The stored month may be a number or already a month name; numbers are turned into
            ' the name the month list holds.
            If IsNumeric(SS_DTAD(li_ReminderNumber)._Month) = True Then
                cboMonth.Text = mDateTime.Month_NumericToAlpha(CInt((SS_DTAD(li_ReminderNumber)._Month)))
            Else
                cboMonth.Text = SS_DTAD(li_ReminderNumber)._Month
            End If
            ' The days follow the stored month, as cboMonth_SelectedIndexChanged gives them after Load.
            mCombobox.PopulateWithNumerics(cboDay, 1, mDateTime.DaysInMonth(cboMonth.SelectedIndex + 1), True)
            cboDay.Text = SS_DTAD(li_ReminderNumber)._Day
            cboYear.Text = SS_DTAD(li_ReminderNumber)._Year

            MonthCalendar.SelectionStart = CDate(SS_DTAD(li_ReminderNumber)._Month & "/" & SS_DTAD(li_ReminderNumber)._Day & "/" & SS_DTAD(li_ReminderNumber)._Year)
            MonthCalendar.MinDate = CDate(mDateTime.SystemDate())
        Else
            MonthCalendar.MinDate = CDate(gs_frmDate_Date)
            optCombo.Enabled = False
        End If

        ' Whichever branch ran, the earliest selectable calendar day ends up as today's system
        ' date.
        MonthCalendar.MinDate = CDate(mDateTime.SystemDate())

        b_FormLoading = False
    End Sub

    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        If b_FormLoading = True Then
            Exit Sub
        End If

        Dim li_CurrentDay As Integer
        Dim li_Days As Integer
        Dim li_CurrentSelectedMonth As Integer

        ' Read before cboDay is cleared so the chosen day can be kept where the new month allows
        ' it.
        li_CurrentDay = CInt(cboDay.Text)
        li_CurrentSelectedMonth = cboMonth.SelectedIndex + 1
        li_Days = CInt(mDateTime.DaysInMonth(cboMonth.SelectedIndex + 1))

        cboDay.Items.Clear()
        mCombobox.PopulateWithNumerics(cboDay, 1, CInt(mDateTime.DaysInMonth(li_CurrentSelectedMonth)), True)

        ' Clamps to the month's length: day 31 with April selected (30 days) becomes 30, while day
        ' 15 stays 15.
        If li_CurrentDay > li_Days Then cboDay.Text = CStr(li_Days) Else cboDay.Text = CStr(li_CurrentDay)
    End Sub

    Private Sub optCalendar_optCombo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCalendar.CheckedChanged, optCombo.CheckedChanged
        ' Both radio buttons share this handler; only the chosen input, combos or calendar, is
        ' left enabled.
        If optCalendar.Checked = True Then
            cboMonth.Enabled = False
            cboDay.Enabled = False
            cboYear.Enabled = False
            MonthCalendar.Enabled = True
        End If
        If optCombo.Checked = True Then
            cboMonth.Enabled = True
            cboDay.Enabled = True
            cboYear.Enabled = True
            MonthCalendar.Enabled = False
        End If
    End Sub

    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        Dim li_Month As Integer
        Dim li_Day As Integer
        Dim li_Year As Integer

        ' Reads the date from whichever input is active; if neither option is checked the three
        ' values stay 0.
        If optCombo.Checked = True Then
            Dim ls_Month As String = cboMonth.Text
            li_Month = mDateTime.Month_AlphaToNumeric(ls_Month)
            li_Day = CInt(cboDay.Text)
            li_Year = CInt(cboYear.Text)
        ElseIf optCalendar.Checked = True Then
            Dim ls_DateMonthCalendar As String = CStr(MonthCalendar.SelectionStart)
            li_Month = mString.ReturnMonthFromDate(ls_DateMonthCalendar)
            li_Day = mString.ReturnDayFromDate(ls_DateMonthCalendar)
            li_Year = mString.ReturnYearFromDate(ls_DateMonthCalendar)
        End If

        If gb_FromDateForm = False Then
            Dim li_ReminderNumber As Integer = R_gi_ReminderNumber

            ' Stored as numeric strings, so the next Load takes the IsNumeric branch and shows the
            ' month name.
            SS_DTAD(li_ReminderNumber)._Month = CStr(li_Month)
            SS_DTAD(li_ReminderNumber)._Day = CStr(li_Day)
            SS_DTAD(li_ReminderNumber)._Year = CStr(li_Year)
        Else
            gi_frmDate_Date_Month = li_Month
            gi_frmDate_Date_Day = li_Day
            gi_frmDate_Date_Year = li_Year
        End If

        Me.Close()
    End Sub

End Class
