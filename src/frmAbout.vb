' An about window whose link labels each pass one fixed web or mail address to mBrowser._Open when
' clicked, and whose size is held at a fixed width and height.
Option Strict On
Option Explicit On 

Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub lblPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPurchase.LinkClicked
        ' Each link handler ignores the clicked link's data in e and always sends the same
        ' hard-coded address.
        Call mBrowser._Open("http://countdown.vendor.example/")
    End Sub

    Private Sub lblSoftware_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSoftware.LinkClicked
        Call mBrowser._Open("http://software.vendor.example/")
    End Sub

    Private Sub lblMailTo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblMailTo.LinkClicked
        Call mBrowser._Open("mailto:support@vendor.example")
    End Sub

    ''' <summary>
    ''' Every resize, whether by the user or by code, is undone by writing 336 by 280 back, so the
    ''' window keeps one size.
    ''' </summary>
    Private Sub frmAbout_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.Width = 336
        Me.Height = 280
    End Sub

    Private Sub lblMessageBoard_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblMessageBoard.LinkClicked
        Call mBrowser._Open("http://forum.vendor.example")
    End Sub
End Class
