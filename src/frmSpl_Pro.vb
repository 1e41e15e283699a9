' A splash form that fades itself out. tmrUnload fires once and hands over to tmrOpacity, which
' lowers the opacity by 0.05 on each tick. The Closing handler cancels every close until the
' opacity reaches zero, so a fully opaque form takes 20 ticks to fade and close.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File
Imports Microsoft.VisualBasic.FileSystem

Public Class frmSpl_Pro
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private blnLoadOtherForm, blnUnloadForm As Boolean

    Private Sub tmrOpacity_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOpacity.Tick
        Me.Opacity = Me.Opacity - 0.05
        If Me.Opacity <= 0 Then blnUnloadForm = True
        ' Close is attempted on every tick, but it succeeds only once blnUnloadForm has been set
        ' above.
        Me.Close()
    End Sub
    Private Sub frmSplash_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Const Yes As Boolean = True

        ' The tray icon is hidden on the first close attempt, even when that close is then
        ' cancelled.
        If NotifyIcon.Visible = Yes Then NotifyIcon.Visible = False

        If blnUnloadForm = False Then
            e.Cancel = True
        Else
            ' Stops further ticks once the close is allowed to go ahead.
            tmrOpacity.Enabled = False
        End If
    End Sub
    Private Sub tmrUnload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUnload.Tick
        ' Disabling itself makes this a one-shot delay before the fade begins.
        tmrUnload.Enabled = False
        tmrOpacity.Enabled = True
    End Sub
    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        Call mBrowser._Open("http://www.jalveto.example/")
    End Sub

End Class
