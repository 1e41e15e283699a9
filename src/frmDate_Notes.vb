''' <summary>
''' Shows the notes of reminder entry SS_DTAD(R_gi_ReminderNumber) for editing, writes the edited
''' text back to that entry when the Change link is clicked, then closes.
''' </summary>
Public Class frmDate_Notes

    Dim i_ReminderNumber As Integer = R_gi_ReminderNumber

    Private Sub frmDate_Notes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtNotes.Text = SS_DTAD(i_ReminderNumber).Notes
    End Sub

    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        SS_DTAD(i_ReminderNumber).Notes = txtNotes.Text
        Me.Close()
    End Sub

End Class
