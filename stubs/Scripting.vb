' Stand-in for the Windows script runtime's COM library (scrrun.dll, ProgId
' "Scripting.FileSystemObject"), which does not exist outside Windows. Form1 only declares
' a FileSystemObject and a TextStream and makes the first with CreateObject; it calls no
' member of either (the config file is written with System.IO), so these classes are empty.
Namespace Scripting

    Public Class FileSystemObject
    End Class

    Public Class TextStream
    End Class

End Namespace
