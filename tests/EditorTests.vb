Imports System.IO

Public Class EditorTests
    <Fact>
    Sub UndoKeepsTenSteps()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   ' Twelve letters, a to l, give twelve typing steps, two more than the undo
                   ' history is expected to keep.
                   For Each letter As Label In {k.LetterKeyA, k.LetterKeyB, k.LetterKeyC, k.LetterKeyD, k.LetterKeyE, k.LetterKeyF, k.LetterKeyG, k.LetterKeyH, k.LetterKeyI, k.LetterKeyJ, k.LetterKeyK, k.LetterKeyL}
                       Click(letter)
                   Next
                   Dim states As New List(Of String)
                   ' Eleven undos: the first takes back "l", the tenth leaves "ab", and the
                   ' eleventh finds nothing left to undo, so "ab" stays.
                   For undo As Integer = 1 To 11
                       Click(k.UndoKey)
                       states.Add(txt.Text)
                   Next
                   Assert.Equal({"abcdefghijk", "abcdefghij", "ab", "ab"}, {states(0), states(1), states(9), states(10)})
               End Sub)
    End Sub

    <Fact>
    Sub FilesAreSavedAskedAboutEmptiedAndOpenedForTxtAndRtf()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), tx As TXForm = Editor(), txt As TextBox = Typing("one")
                   Dim txtFile As String = Path.Combine(Path.GetTempPath(), "mousepad-test.txt")
                   Dim rtfFile As String = Path.ChangeExtension(txtFile, ".rtf")
                   ' Files left by an earlier run are removed first, so the asserts below can only
                   ' pass on what this run writes; File.Delete does nothing when the file is
                   ' absent.
                   File.Delete(txtFile)
                   File.Delete(rtfFile)
                   Answer("Save As", txtFile)
                   Click(k.SaveAsKey)
                   Assert.Equal("one", File.ReadAllText(txtFile))
                   txt.AppendText(" two")
                   ' After " two" is appended the text differs from the file, so New raises the
                   ' "MousePad" prompt; the answered prompt ends with the file saved, as "one two"
                   ' on disk shows next.
                   Answer("MousePad")
                   Click(k.NewKey)
                   ' New also empties the box and sets TXTfileName back to "Nový.txt", the default
                   ' name that Editors in SettingsTests searches window titles for.
                   Assert.Equal({"one two", "", "Nový.txt"}, {File.ReadAllText(txtFile), txt.Text, rutiny.TXTfileName})
                   Answer("Open", txtFile)
                   Click(k.OpenKey)
                   ' Opening fills the box and puts the full path in the editor's title.
                   Assert.Equal({"one two", txtFile}, {txt.Text, tx.Text})

                   ' Tab 1 holds the rich text box; with it selected, Save writes Rname as RTF and
                   ' Open loads into RtfBox.
                   tx.TabC.SelectedIndex = 1
                   tx.RtfBox.Text = "rich"
                   rutiny.Rname = rtfFile
                   Click(k.SaveKey, k.NewKey)
                   Assert.StartsWith("{\rtf", File.ReadAllText(rtfFile))
                   Assert.Equal("", tx.RtfBox.Text)
                   Answer("Open", rtfFile)
                   Click(k.OpenKey)
                   tx.TabC.SelectedIndex = 0
                   Assert.Equal("rich", tx.RtfBox.Text.Trim())
               End Sub)
    End Sub

    <Fact>
    Sub PasteTakesTheCalculatorLogOrPaletteFirstThenTheClipboard()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   Click(k.KeyF16)
                   Dim calc As Calc = Application.OpenForms.OfType(Of Calc).Last()
                   Click(calc.Digit4Button, calc.Digit2Button)
                   ' With the first log line selected, Paste takes "42" from the log even after
                   ' the calculator is closed.
                   Application.OpenForms.OfType(Of LogForm).Last().List.SelectedIndex = 0
                   calc.Close()
                   Click(k.PasteKey)
                   Assert.Equal("42", txt.Text)
                   Click(k.UnicodeToggleKey)
                   Dim palette As DiaForm = Application.OpenForms.OfType(Of DiaForm).Last()
                   ' Twelve clicks on a0, then a1 and the palette's button, end with eleven "Æ"
                   ' pasted and the palette hidden.
                   For count As Integer = 1 To 12
                       Click(palette.a0)
                   Next
                   Click(palette.a1, palette.button)
                   Assert.False(palette.Visible)
                   Click(k.PasteKey)
                   Assert.Equal("42" & StrDup(11, "Æ"), txt.Text)
                   ' Cutting "42" puts it on the clipboard; pasted at the end it gives eleven "Æ"
                   ' followed by "42".
                   txt.Select(0, 2)
                   Click(k.CutKey)
                   txt.Select(txt.TextLength, 0)
                   Click(k.PasteKey)
                   txt.Select(0, 1)
                   ' The copied first "Æ" is pasted over its own selection, then once more after
                   ' it, so eleven become twelve before "42".
                   Click(k.CopyKey, k.PasteKey, k.PasteKey)
                   Assert.Equal("ÆÆ" & StrDup(10, "Æ") & "42", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub TabsChooseTheEditorThatKeysActOn()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), tx As TXForm = Editor(), txt As TextBox = Typing("")
                   ' Tab 1 routes keys to RtfBox and tab 0 to the plain text box, so "a" and "b"
                   ' end up in different editors; the click on RtfBox must also hide an open font
                   ' list.
                   tx.TabC.SelectedIndex = 1
                   tx.RtfBox.Text = ""
                   tx.FontFamilyList.Visible = True
                   Click(tx.RtfBox)
                   Assert.False(tx.FontFamilyList.Visible)
                   Click(k.LetterKeyA)
                   tx.TabC.SelectedIndex = 0
                   Click(k.LetterKeyB)
                   Assert.Equal({"a", "b"}, {tx.RtfBox.Text, txt.Text})
               End Sub)
    End Sub

    <Fact>
    Sub TheKeyboardHidesWithTheMinimisedEditorWhoseTitleIsTheFileName()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), tx As TXForm = Editor()
                   Typing("")
                   ' The editor's title is expected to follow this name; it is put back to
                   ' "Nový.txt", the name New sets, before asserting so later tests find the
                   ' default.
                   rutiny.TXTfileName = "notes.txt"
                   ' Under Mono, hiding the keyboard can bring the editor back within the same tick of the
                   ' keyboard's timer, which then shows the keyboard again: the hiding is caught as it happens.
                   Dim hidden As Boolean = False, record As EventHandler = Sub() hidden = hidden OrElse Not k.Visible
                   AddHandler k.VisibleChanged, record
                   tx.WindowState = FormWindowState.Minimized
                   For attempt As Integer = 1 To 3
                       ' Up to three tries of a second each; a try ends early once the keyboard
                       ' has been seen hidden.
                       Pump(1000)
                       If hidden Then Exit For
                       ' Now and then the window manager's mark of a minimised window is lost and Mono sees
                       ' none: the editor is brought back and minimised again through the window manager.
                       XDo("search --name \.txt$ windowactivate --sync %1 sleep 0.5 windowminimize %1")
                   Next
                   RemoveHandler k.VisibleChanged, record
                   ' Restoring the editor must bring the keyboard back, which the assert checks
                   ' through k.Visible.
                   tx.WindowState = FormWindowState.Normal
                   Pump(300)
                   rutiny.TXTfileName = "Nový.txt"
                   Assert.Equal({True, True, "notes.txt"}, {hidden, k.Visible, tx.Text})
               End Sub)
    End Sub
End Class
