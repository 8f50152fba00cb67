''' <summary>
''' Drives the keyboard and editor forms by raising their click and mouse events, then checks the
''' lines that the started programs wrote to the report log. Each test clears the log before its
''' clicks, so lines left by earlier tests cannot match.
''' </summary>
Public Class ShellTests
    <Fact>
    Sub RightButtonsF2AndF13StartTheirWindowsTargets()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   ClearReports()
                   RightClick(k.LetterKeyE, k.SpecialKeyLabelRR, k.LetterKeyD)
                   Click(k.HelpKey, k.ClipboardKey)
                   ' Reported compares whole lines, so each expected line keeps its trailing space
                   ' and must have nothing after the target.
                   For Each line As String In {"comp.lnk ", "run.lnk ", "showDTP.scf ", "help.chm ", "clipbrd.exe "}
                       Assert.True(Reported(line), line)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub BlueArrowStartsTheDisplayLineAndKeepsItInTheHistory()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   ClearReports()
                   Click(k.DISP)
                   k.DISP.Text = "run.lnk"
                   Press(k.BlueArrowBox, MouseButtons.Left)
                   Assert.True(Reported("run.lnk "))
                   ' The line just started becomes the first history item.
                   Assert.Equal("run.lnk", k.DISP.Items(0))
                   k.DISP.Text = ""
                   Dim before As Integer = k.DISP.Items.Count
                   Press(k.BlueArrowBox, MouseButtons.Left)
                   ' An empty display line leaves the history count unchanged.
                   Assert.Equal(before, k.DISP.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Sub SendWarnsOfEmptyFieldsThenRunsSendWithTheMailtoAddressAndHidesTheFields()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), tx As TXForm = Editor()
                   Typing("x&y")
                   ClearReports()
                   Click(k.FunctionKeyF15)
                   tx.ToBox.Text = ""
                   ' Answer is started before the click because the click does not return until
                   ' the modal warning about the empty To field closes; Return closes it and the
                   ' fields stay shown.
                   Answer("MousePad")
                   Click(tx.SendButton)
                   Assert.True(tx.ToBox.Visible)
                   tx.ToBox.Text = "a@b.sk"
                   tx.SubjectBox.Text = "Hi there"
                   Click(tx.SendButton)
                   ' Address, subject and body are percent-encoded: @ becomes %40, the space %20
                   ' and & %26, so the body's & cannot start another query parameter.
                   Assert.True(Reported("send mailto:a%40b.sk?subject=Hi%20there&body=x%26y"))
                   Assert.False(tx.ToBox.Visible)
                   ' A body too long for a command line is reported, and the fields stay.
                   Typing(StrDup(6000, "ž"))
                   Click(k.FunctionKeyF15)
                   tx.ToBox.Text = "a@b.sk"
                   tx.SubjectBox.Text = "Hi there"
                   Answer("MousePad")
                   Click(tx.SendButton)
                   Assert.True(tx.ToBox.Visible)
                   Click(k.FunctionKeyF15)
               End Sub)
    End Sub

    <Fact>
    Sub RichTextPrintHandsPrintATemporaryRtfFile()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), tx As TXForm = Editor()
                   tx.TabC.SelectedIndex = 1
                   tx.RtfBox.Text = "printed"
                   ClearReports()
                   Click(k.PrintKey)
                   Pump(500)
                   ' The plain tab is chosen again before the asserts, so a failing assert does
                   ' not leave the rich-text tab selected for later tests.
                   tx.TabC.SelectedIndex = 0
                   Dim line As String = IO.File.ReadAllLines(ReportLog)(0)
                   Assert.StartsWith("print ", line)
                   ' Substring(6) drops the "print " prefix and Trim strips the surrounding
                   ' quotes, leaving the path of the file handed to print.
                   Dim printed As String = IO.File.ReadAllText(line.Substring(6).Trim(""""c))
                   Assert.StartsWith("{\rtf", printed)
                   Assert.Contains("printed", printed)
               End Sub)
    End Sub
End Class
