Partial Public Class frmMain_Free
    Inherits Form

End Class
