' Small dialog whose two buttons store a yes/no choice in the shared flag gb_SoundReminder, then
' close the form.
Option Strict On
Option Explicit On

Public Class frmSound_Warn
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

#End Region

    Private Sub cmdDont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDont.Click
        ' The flag is set before Close, so code that reads it after the dialog closes sees this
        ' choice.
        gb_SoundReminder = False
        Me.Close()
    End Sub

    Private Sub cmdKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeep.Click
        gb_SoundReminder = True
        Me.Close()
    End Sub
End Class
