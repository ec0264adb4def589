' Stand-in for the Windows scripting component Scripting.FileSystemObject, which has no COM here.
' CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. It holds only the
' members that main.vb calls, and writes through System.IO.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")> _
Public Class FileSystemObject
  ''' <summary>
  ''' Opens the file for writing (iomode 2, the only mode main.vb uses) and replaces what it held;
  ''' create True makes the file where it is missing.
  ''' </summary>
  Public Function OpenTextFile(ByVal path As String, ByVal iomode As Integer, ByVal create As Boolean) As TextStream
    Return New TextStream(New System.IO.FileStream(path, If(create, System.IO.FileMode.Create, System.IO.FileMode.Truncate)))
  End Function
End Class

Public Class TextStream
  Private ReadOnly writer As System.IO.StreamWriter

  Public Sub New(ByVal stream As System.IO.Stream)
    writer = New System.IO.StreamWriter(stream)
  End Sub

  ''' <summary>
  ''' Ends each line with CR LF, as the Windows component does.
  ''' </summary>
  Public Sub WriteLine(ByVal text As String)
    writer.Write(text & ControlChars.CrLf)
  End Sub

  Public Sub Close()
    writer.Close()
  End Sub
End Class
