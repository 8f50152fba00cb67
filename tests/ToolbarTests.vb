''' <summary>
''' Checks the editor's toolbar buttons by raising their events and reading the plain and rich
''' editors afterwards. Typing resets the plain editor before each group of checks. Settings a test
''' changes, such as the wrap state, the selected tab and the rich-text warning flag, are set back
''' before it ends because later tests share the same forms.
''' </summary>
Public Class ToolbarTests
    <Fact>
    Sub ToolbarStylesAlignsInsertsAndSetsFonts()
        Ui.Run(Sub()
                   Dim tx As TXForm = Editor(), txt As TextBox = Typing("x")
                   Click(tx.BoldButton, tx.ItalicButton, tx.UnderlineButton, tx.StrikeoutButton)
                   Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, txt.Font.Style)
                   ' A second click of each style button clears its style, leaving Regular.
                   Click(tx.BoldButton, tx.ItalicButton, tx.UnderlineButton, tx.StrikeoutButton)
                   Assert.Equal(FontStyle.Regular, txt.Font.Style)
                   Raise(tx.BoldButton, "OnMouseEnter", EventArgs.Empty)
                   ' Entering a button shows its tip from rutiny.ButtonTips in the tip label; the
                   ' bold button uses index 1.
                   Assert.Equal(rutiny.ButtonTips(1), tx.TipLabel.Text)
                   ' An open font list leaves the focus in the editor.
                   Click(tx.FontFamilyBox)
                   ' The pause lets the font list open before its visibility and the editor's
                   ' focus are checked.
                   Pump(300)
                   Assert.True(tx.FontFamilyList.Visible And txt.Focused)
                   tx.FontFamilyList.SelectedItem = "DejaVu Serif"
                   tx.FontSizeList.SelectedItem = "20"
                   ' A family and a size chosen from the lists apply to the editor's font at once;
                   ' the size is compared as text.
                   Assert.Equal({"DejaVu Serif", "20"}, {txt.Font.Name, txt.Font.Size.ToString()})
                   Click(tx.DefaultStyleButton)
                   Assert.Equal({"DejaVu Sans", "12"}, {txt.Font.Name, txt.Font.Size.ToString()})
                   Typing("")
                   Click(tx.InsertDateButton, tx.InsertTimeButton)
                   ' The emptied editor receives the date and then the time, each followed by a
                   ' space.
                   Assert.Matches("^\d\d\.\d\d\.\d{4} \d\d:\d\d:\d\d $", txt.Text)
                   ' The wrap state is read first so the check holds from either starting state;
                   ' the second click restores it.
                   Dim wrapped As Boolean = rutiny.IsWrapped
                   Click(tx.WrapButton)
                   Assert.Equal({Not wrapped, Not wrapped}, {txt.WordWrap, rutiny.IsWrapped})
                   Click(tx.WrapButton)
                   Assert.Equal({wrapped, wrapped}, {txt.WordWrap, rutiny.IsWrapped})
                   tx.TabC.SelectedIndex = 1
                   tx.RtfBox.Text = "centred"
                   tx.RtfBox.SelectAll()
                   Click(tx.AlignCenterButton)
                   Assert.Equal(HorizontalAlignment.Center, tx.RtfBox.SelectionAlignment)
                   ' Cancel in the colour dialog keeps the colour.
                   tx.Farba.Color = Color.Red
                   Answer("Color", "", "Escape")
                   Click(tx.ForeColorButton)
                   Assert.Equal(Color.Black.ToArgb(), tx.RtfBox.SelectionColor.ToArgb())
                   tx.TabC.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Sub ToolbarConvertsBetweenTheEditorsAndMovesTheCaret()
        Ui.Run(Sub()
                   Dim tx As TXForm = Editor(), txt As TextBox = Typing("plain")
                   Click(tx.ToRtfButton)
                   Assert.Equal("plain", tx.RtfBox.Text)
                   tx.RtfBox.Text = "rich"
                   Click(tx.TxtRtfSwapButton)
                   Assert.Equal({"rich", "plain"}, {txt.Text, tx.RtfBox.Text})
                   ' After the swap the plain editor holds "rich", so getting "plain" back shows
                   ' that ToTxt copies from the rich editor.
                   Click(tx.ToTxtButton)
                   Assert.Equal("plain", txt.Text)
                   Click(tx.HomeButton)
                   Assert.Equal(0, txt.SelectionStart)
                   Click(tx.EndButton)
                   ' End puts the caret after the fifth character of "plain".
                   Assert.Equal(5, txt.SelectionStart)
                   Click(tx.SelectAllButton, tx.ToUpperButton)
                   Assert.Equal("PLAIN", txt.Text)
                   Click(tx.SelectAllButton, tx.ToLowerButton)
                   Assert.Equal("plain", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SortingNumberingCaseInversionAndDiacriticsRewriteTheText()
        Ui.Run(Sub()
                   Dim tx As TXForm = Editor(), txt As TextBox = Typing("b" & vbCrLf & "c" & vbCrLf & "a" & vbCrLf & "b")
                   ' The warning is switched off so the tools below act without a message window.
                   rutiny.Nstatus = False
                   Click(tx.TriedAzButton)
                   Assert.Equal({"a", "b", "b", "c"}, txt.Lines)
                   Click(tx.TriedZaButton)
                   Assert.Equal({"c", "b", "b", "a"}, txt.Lines)
                   Click(tx.LineNumbersButton)
                   ' Each line gets its 1-based number and two spaces in front.
                   Assert.Equal({"1  c", "2  b", "3  b", "4  a"}, txt.Lines)
                   Typing("Žltý kôň aB1!")
                   txt.SelectAll()
                   Click(tx.DiacriticsButton)
                   ' Only the accented letters change; case, digits and punctuation stay.
                   Assert.Equal("Zlty kon aB1!", txt.Text)
                   txt.SelectAll()
                   Click(tx.InvertCaseButton)
                   Assert.Equal("zLTY KON Ab1!", txt.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FormattingToolsAskFirstWhileTheRtfWarningIsOn()
        Ui.Run(Sub()
                   Dim tx As TXForm = Editor(), txt As TextBox = Typing("b" & vbCrLf & "a")
                   rutiny.Nstatus = True
                   ' Answer must start before the click, which waits in the modal warning; Return
                   ' lets the sort run.
                   Answer("MousePad")
                   Click(tx.TriedAzButton)
                   ' The flag is cleared before the asserts so a failing one cannot leave the
                   ' warning on for other tests.
                   rutiny.Nstatus = False
                   Assert.Equal(6, rutiny.NoValue)
                   Assert.Equal({"a", "b"}, txt.Lines)
                   ' No keeps the text; with the warning then off, the tools work again.
                   rutiny.Nstatus = True
                   Answer("MousePad", "", "Tab space")
                   Click(tx.TriedZaButton)
                   Assert.Equal({"a", "b"}, txt.Lines)
                   rutiny.Nstatus = False
                   Click(tx.TriedZaButton)
                   Assert.Equal({"b", "a"}, txt.Lines)
               End Sub)
    End Sub
End Class
