' Stand-in for the helper program res.exe that MousePad's keyboard runs before placing itself:
' it records the primary screen's size as "W×H" in the "res" value of the registry file.
Module Res
    Sub Main()
        Dim size As System.Drawing.Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Call New WindowsHost.WScriptShell().RegWrite("HKCU\Software\JalmeVex\MousePad\res", size.Width & "×" & size.Height)
    End Sub
End Module
