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
                   Dim k As Key = Keyboard(), txt As TextBox = Editor().TXT
                   Editor().TabC.SelectedIndex = 0
                   txt.Text = ""
                   txt.Focus()
                   Click(k.LetterKeyA, k.CharKeyDE, k.KeyS1, k.CharsetKeyLabel, k.CAPS, k.LetterKeyB, k.CAPS)
                   Click(k.DiacriticKey2, k.LetterKeyE, k.SpaceKey, k.TAB, k.SpecialKey3)
                   Assert.Equal("aéChBé" & Space(1 + rutiny.TABULATOR) & "=", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub BackspaceRemovesTheCharacterBeforeTheCaret()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard(), txt As TextBox = Editor().TXT
                   Editor().TabC.SelectedIndex = 0
                   txt.Text = "abc"
                   txt.SelectionStart = 3
                   Click(k.KeyBackspace)
                   Pump(300)
                   Assert.Equal("ab", txt.Text)
               End Sub)
    End Sub
End Class
