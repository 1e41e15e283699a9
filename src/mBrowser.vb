' Opens a visible Internet Explorer window and navigates it to the URL.
Option Strict On
Option Explicit On 

Module mBrowser

  Public Sub _Open(ByVal sURL As String)
    Dim ieapp As SHDocVw.InternetExplorer
    ieapp = New SHDocVw.InternetExplorer
    ieapp.Visible = True
    ieapp.Navigate(sURL)
  End Sub

End Module
