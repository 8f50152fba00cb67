''' <summary>
''' Tests the on-screen keyboard Key by clicking its labels and checking what arrives in the
''' editor's text box, the display line, the status bar and the key captions. Most tests start from
''' Keyboard() and Typing(), which return the keyboard and the text box the keys type into; a few go
''' through XDo to move the pointer or toggle the X keyboard's Caps Lock. Settings and positions a
''' test changes are set back before it ends.
''' </summary>
Public Class KeyboardTests
    <Fact>
    Sub SplashStartsTheKeyboardPlacedFromResWithItsStatusBarEditorAndSettings()
        Ui.Run(Sub()
                   Dim screen As Rectangle = Windows.Forms.Screen.PrimaryScreen.Bounds
                   ' A stale size, which res.exe replaces before the keyboard reads it.
                   SetTo("res", "800×600")
                   SetTo("key", "1")
                   Dim start As New splash
                   start.Show()
                   Pump(4000)
                   Dim k As Key = CType(Field(start, "runform"), Key)
                   Assert.False(start.Visible)
                   ' Placed from the real screen, not the stale 800×600: on a 1920-wide screen
                   ' Left is 960 - 344 = 616, where the stale value would give 400 - 344 = 56.
                   Assert.Equal(screen.Width \ 2 - 344, k.Left)
                   Assert.Equal(screen.Height - 50 - k.Height, k.Top)
                   ' Panel 4 shows "EN" and panel 1 stays empty while Caps Lock is off;
                   ' StatusBarShowsTheCapsLockOfTheXKeyboard checks "CAPS" there.
                   Assert.Equal("EN", k.SBar.Panels(4).Text)
                   Assert.Equal("", k.SBar.Panels(1).Text)
                   Assert.True(CType(Field(k, "_textForm"), TXForm).Visible)
                   ' With "key" at 1 the LetterKeyY label reads "z", as in SettingsTests where
                   ' QwertyRadio stores key 1.
                   Assert.Equal("z", k.LetterKeyY.Text)
                   SetTo("key", "0")
               End Sub)
    End Sub

    <Fact>
    Sub TheRightmostKeyLiesInsideTheStartedKeyboard()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   Assert.True(k.DEL.Right <= k.ClientSize.Width, "Del ends at " & k.DEL.Right & " in a window " & k.ClientSize.Width & " wide")
               End Sub)
    End Sub

    <Fact>
    Sub ClickedKeysTypeIntoTheEditor()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   Click(k.LetterKeyA, k.StandardKey1, k.CharKeyDE, k.SpecialKey3, k.SpaceKey, k.TAB, k.ChKey)
                   ' Space adds one space and TAB adds TABULATOR spaces: with TABULATOR at 4 that
                   ' is five spaces between "=" and "ch".
                   Assert.Equal("a1é=" & Space(1 + rutiny.TABULATOR) & "ch", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ShiftAndCapsLockChangeCaptionsAndTypedCase()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   Click(k.KeyS1)
                   Assert.Equal({"Ch", "Ľ"}, {k.ChKey.Text, k.CharKeyDL.Text})
                   Click(k.ChKey, k.LetterKeyA)
                   ' Shift lasts for one key: "Ch" is typed capitalised, then "a" comes out small
                   ' and the caption is back to "ľ".
                   Assert.Equal("ľ", k.CharKeyDL.Text)
                   Click(k.CAPS)
                   Assert.Equal("CH", k.ChKey.Text.ToUpper())
                   ' Under Caps Lock "b" and "é" come out as "B" and "É"; shift then gives small
                   ' "c"; Caps Lock off gives "d".
                   Click(k.LetterKeyB, k.CharKeyDE, k.KeyS2, k.LetterKeyC, k.CAPS, k.LetterKeyD)
                   Assert.Equal("ChaBÉcd", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AccentKeysComposeCancelOnTheRightButtonAndTypeThemselvesOnTheLeft()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   ' An accent key followed by a letter composes it: DiacriticKey2 with E gives
                   ' "é", DiacriticKey12 with Z gives "ż"; DiacriticKey1 leaves AccentKey showing.
                   Click(k.DiacriticKey2, k.LetterKeyE, k.DiacriticKey12, k.LetterKeyZ, k.DiacriticKey1)
                   Assert.True(k.AccentKey.Visible)
                   Press(k.AccentKey, MouseButtons.Right)
                   Assert.False(k.AccentKey.Visible)
                   ' The right press dropped the pending accent, so "c" is plain; a left press on
                   ' AccentKey types the accent "ˇ" itself.
                   Click(k.LetterKeyC, k.DiacriticKey1)
                   Press(k.AccentKey, MouseButtons.Left)
                   Assert.Equal("éżcˇ", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SystemKeysMoveTheCaretAndDelTogglesOverwrite()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing(String.Join(vbCrLf, Enumerable.Repeat("abc", 60)))
                   txt.Select(0, 0)
                   Dim carets As New List(Of Integer), received As New List(Of Keys)
                   Dim record As KeyEventHandler = Sub(sender, e) received.Add(e.KeyCode)
                   AddHandler txt.KeyDown, record
                   ' Each key is pumped before the caret is read; the handler records the KeyDown
                   ' each one sends to the text box.
                   For Each sysKey As Label In {k.EndKey, k.ArrowLeftKey, k.HomeKey, k.ArrowRightKey, k.ArrowDownKey, k.ArrowUpKey, k.KeyPageDown, k.KeyPageUp}
                       Click(sysKey)
                       Pump(150)
                       carets.Add(txt.SelectionStart)
                   Next
                   RemoveHandler txt.KeyDown, record
                   ' Lines are "abc" plus CRLF, five characters each: End 3, Left 2, Home 0, Right
                   ' 1, Down to the second line's column 1 at 5 + 1 = 6, Up back to 1; the page
                   ' keys' carets are not checked.
                   Assert.Equal({3, 2, 0, 1, 6, 1}, carets.Take(6))
                   Assert.Equal("End Left Home Right Down Up Next Prior", String.Join(" ", received))
                   Typing("abc").Select(1, 0)
                   ' DEL switches overwrite on, so "x" replaces the "b" of "abc" giving "axc"; the
                   ' second DEL switches it off and "y" is inserted after "x", giving "axyc".
                   Click(k.DEL, k.LetterKeyX)
                   Pump(150)
                   Click(k.DEL, k.LetterKeyY)
                   Pump(150)
                   Assert.Equal("axyc", txt.Text)
                   ' Overwrite deletes in the field being typed: the display line, the address and the subject.
                   Click(k.DISP)
                   k.DISP.Text = "abcd"
                   k.DISP.Select(0, 0)
                   ' In overwrite, "ch" replaces two characters from the start of "abcd", giving
                   ' "chcd"; each following DEL turns overwrite off again before the next field.
                   Click(k.DEL, k.ChKey)
                   Pump(150)
                   rutiny.Dstatus = False
                   Click(k.DEL, k.FunctionKeyF15)
                   Dim tx As TXForm = Editor()
                   tx.ToBox.Text = "abcd"
                   tx.ToBox.Select(0, 0)
                   Click(k.DEL, k.LetterKeyX)
                   Pump(150)
                   Click(k.DEL, tx.SubjectBox)
                   tx.SubjectBox.Text = "abcd"
                   tx.SubjectBox.Select(0, 0)
                   Click(k.DEL, k.ChKey)
                   Pump(150)
                   Click(k.DEL, k.FunctionKeyF15)
                   Assert.Equal({"axyc", "chcd", "xbcd", "chcd"}, {txt.Text, k.DISP.Text, tx.ToBox.Text, tx.SubjectBox.Text})
               End Sub)
    End Sub

    <Fact>
    Sub RadiosSwitchTheNationalKeysAndTheirNamesTypeTheCaption()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   k.CzechRadio.Checked = True
                   Assert.Equal({"ě", "ř", "ů"}, {k.CharKeyDL.Text, k.CharKeyDT.Text, k.DÔ.Text})
                   Click(k.CharKeyDL)
                   k.SlovakRadio.Checked = True
                   Assert.Equal({"ľ", "ť", "ô"}, {k.CharKeyDL.Text, k.CharKeyDT.Text, k.DÔ.Text})
                   ' Captions follow the chosen radio, and a click types the caption shown at that
                   ' moment, so the same CharKeyDL types "ě" then "ľ".
                   Click(k.CharKeyDL)
                   Assert.Equal("ěľ", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HoveringAKeyShowsItsTip()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   Raise(k.HelpKey, "OnMouseEnter", EventArgs.Empty)
                   ' Panel 0 of the status bar carries a key's tip while the pointer is over it
                   ' and is emptied on leaving.
                   Assert.Equal(rutiny.FileMenuTexts(2), k.SBar.Panels(0).Text)
                   Raise(k.LetterKeyE, "OnMouseEnter", EventArgs.Empty)
                   Assert.Equal("Tento počítač", k.SBar.Panels(0).Text)
                   Raise(k.LetterKeyE, "OnMouseLeave", EventArgs.Empty)
                   Assert.Equal("", k.SBar.Panels(0).Text)
               End Sub)
    End Sub

    <Fact>
    Sub RightButtonOnXCAndVCutsCopiesAndPastesWithoutTyping()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("ab cd")
                   txt.Select(0, 2)
                   ' The right button never types: with "ab" selected, X cuts it leaving " cd",
                   ' and two pastes with V give "abab cd".
                   RightClick(k.LetterKeyX, k.LetterKeyV, k.LetterKeyV)
                   Assert.Equal("abab cd", txt.Text)
                   txt.Select(5, 2)
                   RightClick(k.LetterKeyC)
                   txt.Select(0, 0)
                   RightClick(k.LetterKeyV)
                   Assert.Equal("cdabab cd", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub EnterBackspaceAndTypingCanBeUndoneAndRedone()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("ab")
                   Click(k.KeyEnter)
                   Pump(300)
                   Assert.Equal(2, txt.Lines.Length)
                   Click(k.UndoKey)
                   Assert.Equal("ab", txt.Text)
                   txt.Select(2, 0)
                   Click(k.KeyBackspace)
                   Pump(300)
                   Assert.Equal("a", txt.Text)
                   Click(k.UndoKey)
                   Assert.Equal("ab", txt.Text)
                   Click(k.LetterKeyA)
                   Dim typed As String = txt.Text
                   Click(k.UndoKey)
                   Assert.Equal("ab", txt.Text)
                   Click(k.RedoKey)
                   Assert.Equal(typed, txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DisplayLineTakesTypingAndTheGreenArrowInsertsItIntoTheEditor()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("<>")
                   txt.Select(1, 0)
                   k.DISP.Text = ""
                   Click(k.DISP, k.LetterKeyA, k.LetterKeyB)
                   Assert.Equal("ab", k.DISP.Text)
                   Press(k.GreenArrowBox, MouseButtons.Left)
                   Assert.Equal("<ab>", txt.Text)
                   Assert.Equal("ab", k.DISP.Items(0))
               End Sub)
    End Sub

    <Fact>
    Sub DisplayHistoryIsNewestFirstWithoutRepeatsAndAtMostTen()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   Typing("")
                   For Each entry As String In {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "10"}
                       k.DISP.Text = entry
                       Press(k.GreenArrowBox, MouseButtons.Left)
                   Next
                   ' The history keeps ten: after 1 to 12 it holds 12 down to 3, and the repeated
                   ' "10" already in it adds nothing and does not move up.
                   Assert.Equal({"12", "11", "10", "9", "8", "7", "6", "5", "4", "3"}, k.DISP.Items.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Sub StatusBarShowsTheCapsLockOfTheXKeyboard()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   XDo("key Caps_Lock")
                   Pump(300)
                   Dim shown As String = k.SBar.Panels(1).Text
                   XDo("key Caps_Lock")
                   Pump(300)
                   Assert.Equal({"CAPS", ""}, {shown, k.SBar.Panels(1).Text})
               End Sub)
    End Sub

    <Fact>
    Sub F17MovesTheKeyboardWithTheMouse()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), start As Point = k.Location
                   XDo("mousemove 400 300")
                   ' The first F17 starts the move with the pointer at 400,300; the second ends it
                   ' after a move to 450,330.
                   Click(k.FunctionKeyF17)
                   XDo("mousemove 450 330")
                   Raise(k, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                   Click(k.FunctionKeyF17)
                   ' The keyboard moves by the pointer's shift, 50 right and 30 down, and its
                   ' cursor is back to the default afterwards.
                   Assert.Equal(New Point(start.X + 50, start.Y + 30), k.Location)
                   Assert.Same(Cursors.Default, k.Cursor)
                   k.Location = start
               End Sub)
    End Sub

    <Fact>
    Sub KbtAndDctBringTheEditorForward()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   k.TopMost = False
                   k.Activate()
                   Click(k.KeyKbt)
                   Pump(300)
                   ' Kbt also makes the keyboard TopMost, which was cleared at the start; Dct is
                   ' checked only for bringing the editor forward.
                   Assert.True(k.TopMost)
                   Assert.Same(Editor(), Form.ActiveForm)
                   k.Activate()
                   Click(k.KeyDct)
                   Pump(300)
                   Assert.Same(Editor(), Form.ActiveForm)
               End Sub)
    End Sub
End Class
