' Stand-in for the Windows "Scripting.FileSystemObject": only GetSpecialFolder, whose Windows
' folder (0) is the program's own folder, where key_press.wav ships.
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Class Folder
        Public Path As String
    End Class

    Public Function GetSpecialFolder(ByVal kind As Integer) As Folder
        Return New Folder With {.Path = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)}
    End Function

End Class
