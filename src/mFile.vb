' Reads and writes whole text files through FileStream. Read opens with OpenOrCreate, so a missing
' file is created and read as an empty string. Save deletes the file before creating it again, so
' the text it writes replaces all earlier content.
Imports System.IO

Module mFile

  Public Function Read(ByVal Filename As String) As String
    Dim fsobject As New FileStream(Filename, FileMode.OpenOrCreate)
    Dim ss_read As StreamReader = New StreamReader(fsobject)
    Read = ss_read.ReadToEnd
    ss_read.Close()
    fsobject.Close()
  End Function

  Public Function Save(ByVal Filename As String, ByVal DataString As String)

    Dim fsobject As FileStream

    Delete(Filename)

    fsobject = New FileStream(Filename, FileMode.Create)

    Dim SS_write As StreamWriter = New StreamWriter(fsobject)

    SS_write.Write(DataString)

    SS_write.Close()

    fsobject.Close()

  End Function

  Public Function Delete(ByVal Filename As String)
    File.Delete(Filename)
  End Function

  Public Function Exists(ByVal Filename As String) As Boolean
    Return File.Exists(Filename)
  End Function

End Module
