' Stand-in for the SHDocVw COM library (Internet Explorer), which can't be had here.
' It opens no browser: Navigate prints the address it was asked to open.
Namespace SHDocVw

    Public Class InternetExplorer

        Public Visible As Boolean

        Public Sub Navigate(ByVal URL As String)
            Console.WriteLine("Browser: " & URL)
        End Sub

    End Class

End Namespace
