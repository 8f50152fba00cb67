Imports System.IO

Public Class SettingsTests
    ''' <summary>
    ''' The registry file beside the program, where its settings are stored.
    ''' </summary>
    Private Shared ReadOnly RegistryFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MousePad.reg")

    <Fact>
    Sub F1OpensTheSettingsWhoseChoicesAreStoredInTheRegistry()
        Ui.Run(Sub()
                   ' The file is kept whole and put back in Finally, since the settings form
                   ' stores each choice while it is still open.
                   Dim k As Key = Keyboard(), saved As String = File.ReadAllText(RegistryFile)
                   Try
                       Answer("Nastavenia", "", "alt+F4")
                       Click(k.SettingsKey)
                       Dim s As New SettingsForm
                       s.Show()
                       Assert.Equal("Build " & Setting("build"), s.BUILD.Text)
                       Assert.StartsWith("Kód:", s.Label5.Text)
                       s.CzechRadio.Checked = True
                       s.QwertyRadio.Checked = True
                       s.RtfRadio.Checked = True
                       s.RtfWarningCheck.Checked = False
                       CType(Field(s, "_DAY"), CheckBox).Checked = True
                       s.TabSpacesBox.Value = 8
                       s.DayFormatBox.SelectedItem = "d"
                       s.DecimalSeparatorBox.SelectedItem = "-"
                       s.SecondFormatBox.SelectedItem = "s"
                       ' Each choice is stored as soon as it is made, before the form closes; the
                       ' day box's "d" appears at the head of "dat" as "d-MM/RRRR".
                       Assert.Equal({"1", "1", "1", "0", "1", "8", "d-MM/RRRR", "-", "s"},
                                    {Setting("lng"), Setting("key"), Setting("fil"), Setting("ntf"), Setting("day"), Setting("tab"), Setting("dat"), Setting("dsep"), Setting("tim3")})
                       ' The preview turns "d-MM/RRRR" with separator "-" into "d-MM-yyyy": both
                       ' marks become the separator and RRRR becomes yyyy.
                       Assert.StartsWith(Format(Now, "d-MM-yyyy, dddd HH:mm:"), s.PreviewLabel.Text)
                       Pump(300)
                       Assert.Equal({"z", "8"}, {k.LetterKeyY.Text, rutiny.TABULATOR.ToString()})
                       s.Close()
                   Finally
                       Restore(saved)
                   End Try
                   ' Reading the restored file into a new form sets the shared settings back for
                   ' the tests that follow.
                   Dim reread As New SettingsForm
                   reread.RegRead()
                   Pump(300)
               End Sub)
    End Sub

    <Fact>
    Sub DateAndTimeFormatsAreBuiltFromTheirParts()
        Ui.Run(Sub()
                   Dim saved As String = File.ReadAllText(RegistryFile)
                   Dim s As New SettingsForm, formats As New List(Of String)
                   Try
                       ' Each row gives dat, dsep, tim1, tim2 and tim3 in that order; RegRead
                       ' turns them into Datum and TimeText.
                       For Each parts As String() In {({"dd-MM/RRRR", ".", "HH", "", "ss"}), ({"dd-MMMM/RR", ".", "", "mm", ""})}
                           SetTo("dat", parts(0))
                           SetTo("dsep", parts(1))
                           SetTo("tim1", parts(2))
                           SetTo("tim2", parts(3))
                           SetTo("tim3", parts(4))
                           s.RegRead()
                           formats.Add(rutiny.Datum & "|" & rutiny.TimeText)
                       Next
                   Finally
                       Restore(saved)
                       s.RegRead()
                   End Try
                   ' "-" and "/" both become the separator, RRRR gives yyyy and RR gives yy, with
                   ' a space after the separator before MMMM; the time keeps only its non-empty
                   ' parts, joined by ":".
                   Assert.Equal({"dd.MM.yyyy|HH:ss", "dd. MMMM yy|mm"}, formats)
               End Sub)
    End Sub
    <Fact>
    Sub ClosingTheEditorStoresTheWrapSettingAndEndsTheProgram()
        Dim saved As String = File.ReadAllText(RegistryFile)
        Dim program As Process = Nothing
        Try
            ' Starts from 0 so that the 1 checked at the end can only come from the click.
            SetTo("twrap", "0")
            ' The editors of this process bear the same title: the started program's is the one that is new.
            Dim ours As String() = Editors()
            program = Process.Start(New ProcessStartInfo("mono", "MousePad.exe") With {.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False})
            ' Six seconds are allowed for the program to start and show its editor before its
            ' window is sought.
            Threading.Thread.Sleep(6000)
            Dim theirs As String = Editors().Except(ours).Single()
            ' The wrap button, where the designer placed it.
            XDo("windowactivate --sync " & theirs & " mousemove --window " & theirs & " 602 14 click 1 sleep 0.5 key alt+F4")
            Assert.True(program.WaitForExit(10000))
            Assert.Equal("1", Setting("twrap"))
        Finally
            ' A program still running is killed before the registry file is restored.
            If program IsNot Nothing AndAlso Not program.HasExited Then program.Kill()
            Restore(saved)
        End Try
    End Sub

    ''' <summary>Puts the settings back whole, as the registry stand-in writes them, for the keyboard reads them meanwhile.</summary>
    Private Shared Sub Restore(ByVal saved As String)
        File.WriteAllText(RegistryFile & ".saved", saved)
        File.Replace(RegistryFile & ".saved", RegistryFile, Nothing)
    End Sub

    Private Shared Function Editors() As String()
        ' Lists visible windows whose title runs from "Nov" to "txt", as the editor's default
        ' "Nový.txt" title does, one window id per output line.
        Dim search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ^Nov.*txt$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return search.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function
End Class
