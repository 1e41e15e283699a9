#Region " Imports "

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Threading

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region " Countdown 5 Controls "

#Region "labels"

#End Region

#End Region

#Region " Countdown 4 Controls "

#Region "labels"

#End Region

#End Region

#Region " Countdown 3 Controls "

#Region "labels"

#End Region

#End Region

#Region " Countdown 1 Controls "

#Region "labels"

#End Region

#End Region

#Region " Alarm 1 Controls "

#Region "group boxes"

#End Region

#End Region

#Region " Alarm 2 Controls "

#Region "group boxes"

#End Region

#Region "link labels"

#End Region

#End Region

#Region " Alarm 2 Controls "

#Region "combo boxes"

#End Region

#Region "link labels"

#End Region

#Region "radio buttons"

#End Region

#Region "text boxes"

#End Region

#Region "labels"

#End Region

#End Region

#Region " Alarm 1 Controls "

#Region "link labels"

#End Region

#End Region

#Region " Alarm 2 Controls "

#Region "link labels"

#End Region

#End Region

#Region " Alarm 3 Controls "

#Region "group boxes"

#End Region

#Region "link labels"

#End Region

#Region "combo boxes"

#End Region


#End Region

#Region " Alarm 3 Controls "

#Region "link labels"

#End Region

#Region "radio buttons"

#End Region

#Region "text boxes"

#End Region

#Region "labels"

#End Region

#End Region

#Region " Countdown 2 Controls "

#Region "timers"

#End Region

#Region "labels"

#End Region

#End Region

End Class
