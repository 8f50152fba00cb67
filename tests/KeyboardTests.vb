Public Class KeyboardTests
    Private Shared Function Shell() As Object
        rutiny.Reg_work()
        Return rutiny.WSHShell
    End Function

    <Fact>
    Sub SplashStartsTheKeyboardPlacedFromResWithItsStatusBarEditorAndSettings()
        Ui.Run(Sub()
                   Dim screen As Rectangle = Windows.Forms.Screen.PrimaryScreen.Bounds
                   Shell().RegWrite("HKCU\Software\JalmeVex\MousePad\res", screen.Width & "×" & screen.Height)
                   Shell().RegWrite("HKCU\Software\JalmeVex\MousePad\key", "1")
                   Dim start As New splash
                   start.Show()
                   Pump(4000)
                   Dim k As Key = CType(Field(start, "runform"), Key)
                   Assert.False(start.Visible)
                   Assert.Equal(screen.Width \ 2 - 344, k.Left)
                   Assert.Equal(screen.Height - 50 - k.Height, k.Top)
                   Assert.Equal("EN", k.SBar.Panels(4).Text)
                   Assert.Equal("", k.SBar.Panels(1).Text)
                   Assert.True(CType(Field(k, "_textForm"), TXForm).Visible)
                   Assert.Equal("z", k.LetterKeyY.Text)
                   Shell().RegWrite("HKCU\Software\JalmeVex\MousePad\key", "0")
               End Sub)
    End Sub

    <Fact>
    Sub ClickedKeysTypeIntoTheEditor()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("")
                   Click(k.LetterKeyA, k.CharKeyDE, k.KeyS1, k.CharsetKeyLabel, k.CAPS, k.LetterKeyB, k.CAPS)
                   Click(k.DiacriticKey2, k.LetterKeyE, k.SpaceKey, k.TAB, k.SpecialKey3, k.DiacriticKey12, k.LetterKeyZ)
                   Assert.Equal("aéChBé" & Space(1 + rutiny.TABULATOR) & "=ż", txt.Text)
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
                   Click(k.CharKeyDL)
                   Assert.Equal("ěľ", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HoveringAKeyShowsItsTip()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   Raise(k.HelpKey, "OnMouseEnter", EventArgs.Empty)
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
                   For Each letter As Label In {k.LetterKeyX, k.LetterKeyV, k.LetterKeyV}
                       Press(letter, MouseButtons.Right)
                       Click(letter)
                   Next
                   Assert.Equal("abab cd", txt.Text)
                   txt.Select(5, 2)
                   Press(k.LetterKeyC, MouseButtons.Right)
                   Click(k.LetterKeyC)
                   txt.Select(0, 0)
                   Press(k.LetterKeyV, MouseButtons.Right)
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
    Sub BackspaceRemovesTheCharacterBeforeTheCaret()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Typing("abc")
                   Click(k.KeyBackspace)
                   Pump(300)
                   Assert.Equal("ab", txt.Text)
               End Sub)
    End Sub
End Class
