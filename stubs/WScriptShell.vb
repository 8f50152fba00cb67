' Stand-in for the Windows Script Host's "WScript.Shell" object: only RegRead and RegWrite, the
' members MousePad calls. HKEY_CURRENT_USER is kept in the registry file MousePad.reg beside the
' program (.reg text: a [key] line, then "name"="value" lines).
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WScriptShell

    Private Shared ReadOnly FilePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MousePad.reg")

    ' "HKCU\Software\A\name" and "HKEY_CURRENT_USER\Software\A\name" name the same value.
    Private Shared Function Expand(ByVal name As String) As String
        If name.StartsWith("HKCU\", StringComparison.OrdinalIgnoreCase) Then Return "HKEY_CURRENT_USER" & name.Substring(4)
        Return name
    End Function

    Private Shared Function Names(ByVal value As String(), ByVal name As String) As Boolean
        Return String.Equals(value(0) & "\" & value(1), Expand(name), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function Load() As List(Of String())
        Dim values As New List(Of String())
        Dim key As String = ""
        For Each line As String In File.ReadAllLines(FilePath)
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                key = line.Substring(1, line.Length - 2)
            ElseIf line.StartsWith("""") AndAlso line.Contains("""=""") Then
                Dim cut As Integer = line.IndexOf("""=""")
                values.Add({key, line.Substring(1, cut - 1), Unescape(line.Substring(cut + 3, line.Length - cut - 4))})
            End If
        Next
        Return values
    End Function

    Private Shared Function Unescape(ByVal text As String) As String
        Return text.Replace("\""", """").Replace("\\", "\")
    End Function

    Public Function RegRead(ByVal name As String) As Object
        Dim found As String() = Load().Find(Function(v) Names(v, name))
        If found Is Nothing Then Throw New IOException("Unable to open registry key """ & name & """ for reading.")
        Return found(2)
    End Function

    Public Sub RegWrite(ByVal name As String, ByVal value As Object)
        Dim values As List(Of String()) = Load()
        Dim full As String = Expand(name), cut As Integer = full.LastIndexOf("\")
        Dim at As Integer = values.FindIndex(Function(v) Names(v, name))
        If at < 0 Then values.Add({full.Substring(0, cut), full.Substring(cut + 1), CStr(value)}) Else values(at)(2) = CStr(value)
        Dim text As New System.Text.StringBuilder("Windows Registry Editor Version 5.00" & vbCrLf)
        For Each k As String In values.ConvertAll(Function(v) v(0)).Distinct()
            text.Append(vbCrLf & "[" & k & "]" & vbCrLf)
            For Each v As String() In values.FindAll(Function(x) x(0) = k)
                text.Append("""" & v(1) & """=""" & v(2).Replace("\", "\\").Replace("""", "\""") & """" & vbCrLf)
            Next
        Next
        ' Written whole beside the old file, then renamed over it, so a reader never sees half a file.
        Dim temp As String = FilePath & "." & Guid.NewGuid().ToString("N")
        File.WriteAllText(temp, text.ToString())
        File.Replace(temp, FilePath, Nothing)
    End Sub

End Class
