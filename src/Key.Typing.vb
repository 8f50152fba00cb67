' An on-screen keyboard form that types into the editor form held in _textForm. Key clicks feed
' Napis, which picks a target box from the mode flags (Dstatus, Mstatus with MPole, Rich), applies
' any pending accent shown on AccentKey, handles overwrite, Shift and uppercase, and inserts the
' text between _textForm.ToUndo and ToRedo calls. SysKeys instead moves focus to the target box
' and synthesizes a real key press. Timer1 polls the keyboard layout, the lock keys and the
' registry settings, and hides or shows this form to match the editor's window state. A
' right-button press on some letter keys runs a command and sets Wstatus, which the next Napis
' call consumes and then returns without typing.
Partial Public Class Key : Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties the tip text whenever the pointer leaves any of the listed command keys.
    ''' </summary>
    Private Sub Funkcne_prec_popisky(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsKey.MouseLeave, HelpKey.MouseLeave, PrintKey.MouseLeave, UndoKey.MouseLeave, RedoKey.MouseLeave, NewKey.MouseLeave, OpenKey.MouseLeave, SaveKey.MouseLeave, SaveAsKey.MouseLeave, CutKey.MouseLeave, CopyKey.MouseLeave, PasteKey.MouseLeave, ClipboardKey.MouseLeave, ZoomKey.MouseLeave, FunctionKeyF15.MouseLeave, KeyF16.MouseLeave, FunctionKeyF17.MouseLeave
        TipPanel.Text = ""
    End Sub

    ''' <summary>
    ''' Only right-button presses do anything; left presses fall through to the keys' Click
    ''' handlers, which type as usual.
    ''' </summary>
    Private Sub WinCtrlFunkcie(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LetterKeyO.MouseDown, LetterKeyP.MouseDown, LetterKeyR.MouseDown, LetterKeyE.MouseDown, LetterKeyZ.MouseDown, LetterKeyV.MouseDown, LetterKeyC.MouseDown, LetterKeyX.MouseDown, LetterKeyY.MouseDown, LetterKeyF.MouseDown, LetterKeyS.MouseDown, LetterKeyD.MouseDown, LetterKeyL.MouseDown, LetterKeyM.MouseDown, LetterKeyN.MouseDown, SpecialKeyLabelPP.MouseDown, SpecialKeyLabelZZ.MouseDown, SpecialKeyLabelRR.MouseDown, SpecialKeyLabelEE.MouseDown, SpecialKeyLabelLL.MouseDown, SpecialKeyLabelFF.MouseDown, SpecialKeyLabelDD.MouseDown, SpecialKeyLabelSS.MouseDown, SpecialKeyLabelNN.MouseDown, SpecialKeyLabelVV.MouseDown, SpecialKeyLabelCC.MouseDown, SpecialKeyLabelXX.MouseDown, SpecialKeyLabelYY.MouseDown
        Dim K As String


        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' Wstatus is a one-shot flag: the next Napis call clears it and returns early, so a
            ' Click raised by this same press does not also type the letter.
            Wstatus = True

            ' K is the control's runtime Name, read late-bound, so the tests below match names
            ' like "E" or "EE", not the field identifiers in the Handles list.
            K = sender.name

            ' TopMost is dropped before launching a file or opening a dialog, so the new window is
            ' not held beneath this form. Process.Start opens the named file through the shell,
            ' relative to the current directory.
            If K = "E" Or K = "EE" Then
                Me.TopMost = False
                System.Diagnostics.Process.Start("comp.lnk")
            End If

            If K = "R" Or K = "RR" Then
                Me.TopMost = False
                System.Diagnostics.Process.Start("run.lnk")
            End If

            If K = "D" Or K = "DD" Then
                System.Diagnostics.Process.Start("showDTP.scf")
            End If

            ' "M" is checked only in its single-letter form and, like "D", leaves TopMost
            ' unchanged.
            If K = "M" Then System.Diagnostics.Process.Start("showDTP.scf")

            If K = "O" Then
                Me.TopMost = False
                OpenFile(sender, e)
            End If

            If K = "P" Or K = "PP" Then
                Me.TopMost = False
                Printing(sender, e)
            End If

            If K = "S" Or K = "SS" Then
                Me.TopMost = False
                SaveFile(sender, e)
            End If

            If K = "N" Or K = "NN" Then
                Me.TopMost = False
                NewFile(sender, e)
            End If

            ' Cut, copy and paste act on the editor in place and leave TopMost as it is.
            If K = "X" Or K = "XX" Then
                Cuting(sender, e)
            End If

            If K = "C" Or K = "CC" Then
                Copying(sender, e)
            End If

            If K = "V" Or K = "VV" Then
                Pasting(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the active layout name into the shared builder, parses it as hex into a culture ID,
    ''' and shows that culture's two-letter language code. For example, "00000409" parses to 1033,
    ''' whose culture gives "en", shown as "EN".
    ''' </summary>
    Private Sub Klavesnica()
        Dim layoutId As Integer
        Dim locale As System.Globalization.CultureInfo

        Call KeyboardAPI.GetKeyboardLayoutName(builder)
        layoutName = builder.ToString()
        layoutId = Int32.Parse(layoutName, System.Globalization.NumberStyles.HexNumber)
        ' From here on, an ID that matches no culture shows "N/A" instead of raising an error.
        On Error GoTo Err_Handler
        locale = New System.Globalization.CultureInfo(layoutId)
        LayoutPanel.Text = UCase(locale.TwoLetterISOLanguageName)
        Exit Sub
Err_Handler:
        LayoutPanel.Text = "N/A"
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs the three lock keys through the same refresh by overwriting the shared fields before
    ''' each call, so every set-then-call group must stay together in this order.
    ''' </summary>
    Private Sub Lock()

        ' Caps Lock, Num Lock and Scroll Lock map to status panels 1–3.
        VK_KLAVES = Keys.CapsLock
        ' _lockPanel indexes SBar.Panels, so these numbers must stay in step with the panels'
        ' order on the status bar.
        _lockPanel = 1
        KeySt = "CAPS"
        Call RefreshLockIndicators()

        VK_KLAVES = Keys.NumLock
        _lockPanel = 2
        KeySt = "NUM"
        Call RefreshLockIndicators()

        VK_KLAVES = Keys.Scroll
        _lockPanel = 3
        KeySt = "SCROLL"
        Call RefreshLockIndicators()
    End Sub

    Private Sub RefreshLockIndicators()
        ' VK_KLAVES, _lockPanel and KeySt are shared fields, so each of them must be set before
        ' this call. Any nonzero GetKeyState result shows the label: the low bit is the toggle
        ' state and the high bit the pressed state.
        If GetKeyState(VK_KLAVES) Then SBar.Panels.Item(_lockPanel).Text = KeySt Else SBar.Panels.Item(_lockPanel).Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every tick, in this order: layout panel, lock-key panels, Reg_work, and then the
    ''' settings read from the registry, which re-apply captions and language texts each time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call Klavesnica()
        Call Lock()
        Call Reg_work()

        ' Settings are re-read on every tick. RegRead raises an error if a value is absent. A
        ' value of "1" swaps the Y and Z captions; UpperCaseShown selects the uppercase captions.
        If CStr(WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\key")) = "1" Then
            ' With the swap setting on, the Y key shows "z" and the Z key shows "y". ZYChkeys
            ' types the caption, so the swap also changes what these keys type.
            LetterKeyY.Text = "z" : If UpperCaseShown = True Then LetterKeyY.Text = "Z"
            LetterKeyZ.Text = "y" : If UpperCaseShown = True Then LetterKeyZ.Text = "Y"
        Else
            LetterKeyY.Text = "y" : If UpperCaseShown = True Then LetterKeyY.Text = "Y"
            LetterKeyZ.Text = "z" : If UpperCaseShown = True Then LetterKeyZ.Text = "Z"
        End If

        ' "1" loads the CZ texts, tips and file menu; any other value loads the SK set. Both are
        ' reloaded on every tick.
        If CStr(WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\lng")) = "1" Then
            CZtexty() : CZtipy() : LoadCzechFileMenu()
        Else
            SKtexty() : SKtipy() : LoadSlovakFileMenu()
        End If

        ' TABULATOR sets how many spaces TABkey inserts. A value CShort can't convert raises
        ' InvalidCastException.
        TABULATOR = CShort(CStr(WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tab")))

        ' Both checks run on every tick, so this form follows the editor: hidden while it is
        ' minimized, shown otherwise.
        If _textForm.WindowState = FormWindowState.Minimized Then Me.Hide()
        If _textForm.WindowState <> FormWindowState.Minimized Then Me.Show()

        ' A list that can't take focus is hidden; asking leaves the focus where it is.
        If _textForm.FontFamilyList.CanFocus = False Then _textForm.FontFamilyList.Visible = False
        If _textForm.FontSizeList.CanFocus = False Then _textForm.FontSizeList.Visible = False

        ' The editor caption shows the RTF file name in rich mode and the TXT file name otherwise.
        If Rich Then _textForm.Text = RTFfileName Else _textForm.Text = TXTfileName
    End Sub

    ''' <summary>
    ''' Routing the space through Napis gives it the same accent, overwrite and undo handling as a
    ''' letter.
    ''' </summary>
    Private Sub Medzera(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpaceKey.Click
        Call Napis(" ")
    End Sub

    ''' <summary>
    ''' Types the key's Tag rather than its caption.
    ''' </summary>
    Private Sub Standardne(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LetterKeyQ.Click, CharKeyDE.Click, CharKeyDI.Click, CharKeyDA.Click, CharKeyDY.Click, CharKeyDZ.Click, CharKeyDT.Click, CharKeyDC.Click, CharKeyDS.Click, CharKeyDL.Click, PlusKey.Click, LetterKeyI.Click, LetterKeyU.Click, LetterKeyO.Click, LetterKeyP.Click, LetterKeyT.Click, LetterKeyR.Click, LetterKeyE.Click, LetterKeyW.Click, LetterKeyV.Click, LetterKeyC.Click, LetterKeyX.Click, LetterKeyK.Click, LetterKeyH.Click, LetterKeyG.Click, LetterKeyF.Click, LetterKeyA.Click, LetterKeyS.Click, LetterKeyD.Click, LetterKeyJ.Click, LetterKeyL.Click, LetterKeyM.Click, LetterKeyN.Click, LetterKeyB.Click, DÚ.Click, StandardKey1.Click, StandardKey0.Click, StandardKey9.Click, StandardKey8.Click, StandardKey7.Click, StandardKeyLabel4.Click, StandardKeyLabel3.Click, StandardKeyLabel6.Click, StandardKeyLabel5.Click, StandardKeyLabel2.Click
        ' For controls named "DT" or "DL", the Tag is first overwritten with the current caption,
        ' so those keys type whatever text they show.
        If sender.name = "DT" Or sender.name = "DL" Then sender.tag = sender.text
        Call Napis(sender.tag)
    End Sub

    ''' <summary>
    ''' Custom keys type their Tag unchanged.
    ''' </summary>
    Private Sub OnCustomKeyClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialKey1.Click, SpecialKey2.Click, SpecialKey3.Click, SpecialKey4.Click, SpecialKey5.Click, SpecialKey6.Click, SpecialKey7.Click, SpecialKey8.Click, SpecialKey9.Click, SpecialKey10.Click, SpecialKey11.Click, SpecialKey12.Click, SpecialKey13.Click, SpecialKey14.Click, SpecialKey15.Click, SpecialKey16.Click, SpecialKey17.Click, SpecialKey18.Click, SpecialKey19.Click, SpecialKey20.Click, SpecialKey21.Click, SpecialKey22.Click, SpecialKeyLabelPP.Click, SpecialKeyLabelZZ.Click, SpecialKeyLabelTT.Click, SpecialKeyLabelRR.Click, SpecialKeyLabelEE.Click, SpecialKeyLabelWW.Click, SpecialKeyLabelQQ.Click, SpecialKeyLabelLL.Click, SpecialKeyLabelKK.Click, SpecialKeyLabelGG.Click, SpecialKeyLabelFF.Click, SpecialKeyLabelDD.Click, SpecialKeyLabelSS.Click, SpecialKeyLabelNN.Click, SpecialKeyLabelBB.Click, SpecialKeyLabelVV.Click, SpecialKeyLabelCC.Click, SpecialKeyLabelXX.Click, SpecialKeyLabelYY.Click
        Call Napis(sender.tag)
    End Sub

    Private Sub Specialne(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DÄ.Click, DÔ.Click, DŇ.Click, DÄA.Click, DŇA.Click
        ' A "¨" caption acts as a dead key: it arms AccentKey with the pending accent instead
        ' of typing.
        If sender.text = "¨" Then
            ' The Tag supplies the accent character, and AccentKey's visibility is the flag Napis
            ' checks for a pending accent.
            AccentKey.Text = sender.tag
            AccentKey.Visible = True
        Else
            Call Napis(sender.text)
        End If
    End Sub

    ''' <summary>
    ''' Arms an accent without typing. The mark comes from the Tag, and the next Napis call combines
    ''' it with the letter typed. KeyClick runs here because no insertion follows.
    ''' </summary>
    Private Sub Diakriticke(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiacriticKey1.Click, DiacriticKey2.Click, DiacriticKey3.Click, DiacriticKey5.Click, DiacriticKey6.Click, DiacriticKey7.Click, DiacriticKey8.Click, DiacriticKey9.Click, DiacriticKey10.Click, DiacriticKey11.Click, DiacriticKey12.Click, DiacriticKey13.Click, DiacriticKey14.Click, DiacriticKey4.Click
        AccentKey.Text = sender.tag
        AccentKey.Visible = True

        Call KeyClick()

    End Sub

    ''' <summary>
    ''' A right press cancels the pending accent. A left press types AccentKey's text through Napis
    ''' while the accent is still armed, so that text also goes through the accent lookup.
    ''' </summary>
    Private Sub UPPER(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs) Handles AccentKey.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            AccentKey.Visible = False
            Call KeyClick()
        Else
            If e.Button = Windows.Forms.MouseButtons.Left Then Call Napis(AccentKey.Text)
        End If
    End Sub

    ''' <summary>
    ''' Types the caption, not the Tag, so the swapped Y/Z captions and the two-character "ch"
    ''' caption are what get inserted.
    ''' </summary>
    Private Sub ZYChkeys(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LetterKeyZ.Click, ChKey.Click, LetterKeyY.Click
        Call Napis(sender.text)
    End Sub

    ''' <summary>
    ''' Inserts znak into exactly one box. Each of the five branches repeats the same steps: accent
    ''' lookup, clearing the accent, overwrite deletes, case handling, KeyClick, then insertion.
    ''' Only the target box differs.
    ''' </summary>
    Sub Napis(ByVal znak As String)
        Dim TMPznak As String = "", I As Integer, K As Integer


        Call _textForm.ToUndo()

        ' Any open font list is closed on every call, including calls that Wstatus suppresses.
        _textForm.FontFamilyList.Visible = False
        _textForm.FontSizeList.Visible = False

        ' The undo snapshot above has already been taken when this early exit runs, and ToRedo at
        ' the end is skipped.
        If Wstatus = True Then
            Wstatus = False
            Exit Sub
        End If


        ' Branch order sets priority: DISP first, then ToBox or SubjectBox by MPole, then TXT or
        ' RtfBox by Rich.
        If Dstatus = True Then
            If AccentKey.Visible Then

                ' Each AccentMarks row starts with an accent character followed by uppercase base
                ' letters. The AccentLetters row at the same index holds the results, shifted one
                ' place left. With rows "´AE" and "ÁÉ" and "e" typed, K=3 matches "E" and gives
                ' Mid("ÁÉ", 2, 1) = "É". Exit For leaves only the inner loop, so a later row with
                ' the same accent can replace the result. If no row starts with the accent,
                ' TMPznak stays "" and nothing is typed.
                For I = 0 To _textForm.AccentMarks.Items.Count - 1
                    If AccentKey.Text = Mid(_textForm.AccentMarks.Items.Item(I), 1, 1) Then
                        For K = 2 To Len(_textForm.AccentMarks.Items.Item(I))

                            TMPznak = UCase(znak)

                            If TMPznak = Mid(_textForm.AccentMarks.Items.Item(I), K, 1) Then
                                TMPznak = Mid(_textForm.AccentLetters.Items.Item(I), K - 1, 1)
                                Exit For
                            End If
                        Next
                    End If
                Next

                ' Only typed ASCII a–z (codes 97–122) lowers the result. For example, "e" (101)
                ' yields "é", while "E" or a digit keeps the table's case.
                If Asc(znak) > 96 And Asc(znak) < 123 Then TMPznak = LCase(TMPznak)

                znak = TMPznak

            End If

            ' A pending accent covers one character and is cleared whether or not a match was
            ' found.
            AccentKey.Visible = False

            ' In overwrite mode a Delete key is sent first to remove the character being
            ' replaced. The digraph "ch" replaces two characters, so a second Delete is sent.
            If Prepis = True Then
                DISP.Focus()
                keybd_event(Keys.Delete, 0, 0, 0)
                keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                If LCase(znak) = "ch" Then
                    DISP.Focus()
                    keybd_event(Keys.Delete, 0, 0, 0)
                    keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                End If

            End If

            ' The Shift handling turns "CH" into "Ch" only if znak is already "CH" at this point,
            ' for example after UpperCaseShown uppercased "ch".
            If UpperCaseShown = True Then znak = UCase(znak)

            If SHstatus = True Then
                Call ShiftFn()
                If znak = "CH" Then znak = "Ch"
            End If

            ' TABkey sets TypingKey to "TAB" so that its run of spaces doesn't run KeyClick once
            ' per space.
            If TypingKey <> "TAB" Then KeyClick()

            ' Collapsing the selection first makes the text go in at the caret instead of
            ' replacing a highlighted range. The TXT and RtfBox branches below skip this step, so
            ' there a selection is replaced.
            DISP.SelectionLength = 0
            DISP.SelectedText = znak
            DISP.SelectionLength = 0

        ElseIf Mstatus = True And MPole = 1 Then


            ' Same steps as the DISP branch, aimed at ToBox.
            If AccentKey.Visible Then

                For I = 0 To _textForm.AccentMarks.Items.Count - 1
                    If AccentKey.Text = Mid(_textForm.AccentMarks.Items.Item(I), 1, 1) Then
                        For K = 2 To Len(_textForm.AccentMarks.Items.Item(I))

                            TMPznak = UCase(znak)

                            If TMPznak = Mid(_textForm.AccentMarks.Items.Item(I), K, 1) Then
                                TMPznak = Mid(_textForm.AccentLetters.Items.Item(I), K - 1, 1)
                                Exit For
                            End If
                        Next
                    End If
                Next

                If Asc(znak) > 96 And Asc(znak) < 123 Then TMPznak = LCase(TMPznak)

                znak = TMPznak

            End If

            AccentKey.Visible = False

            If Prepis = True Then
                _textForm.ToBox.Focus()
                keybd_event(Keys.Delete, 0, 0, 0)
                keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                If LCase(znak) = "ch" Then
                    _textForm.ToBox.Focus()
                    keybd_event(Keys.Delete, 0, 0, 0)
                    keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                End If
            End If

            If UpperCaseShown = True Then znak = UCase(znak)

            If SHstatus = True Then
                Call ShiftFn()
                If znak = "CH" Then znak = "Ch"
            End If

            If TypingKey <> "TAB" Then KeyClick()

            _textForm.ToBox.SelectionLength = 0
            _textForm.ToBox.SelectedText = znak
            _textForm.ToBox.SelectionLength = 0

        ElseIf Mstatus = True And MPole = 2 Then


            ' Same steps as the DISP branch, aimed at SubjectBox.
            If AccentKey.Visible Then

                For I = 0 To _textForm.AccentMarks.Items.Count - 1
                    If AccentKey.Text = Mid(_textForm.AccentMarks.Items.Item(I), 1, 1) Then
                        For K = 2 To Len(_textForm.AccentMarks.Items.Item(I))

                            TMPznak = UCase(znak)

                            If TMPznak = Mid(_textForm.AccentMarks.Items.Item(I), K, 1) Then
                                TMPznak = Mid(_textForm.AccentLetters.Items.Item(I), K - 1, 1)
                                Exit For
                            End If
                        Next
                    End If
                Next

                If Asc(znak) > 96 And Asc(znak) < 123 Then TMPznak = LCase(TMPznak)

                znak = TMPznak

            End If

            AccentKey.Visible = False

            If Prepis = True Then
                _textForm.SubjectBox.Focus()
                keybd_event(Keys.Delete, 0, 0, 0)
                keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                If LCase(znak) = "ch" Then
                    _textForm.SubjectBox.Focus()
                    keybd_event(Keys.Delete, 0, 0, 0)
                    keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                End If
            End If

            If UpperCaseShown = True Then znak = UCase(znak)

            If SHstatus = True Then
                Call ShiftFn()
                If znak = "CH" Then znak = "Ch"
            End If

            If TypingKey <> "TAB" Then KeyClick()

            _textForm.SubjectBox.SelectionLength = 0
            _textForm.SubjectBox.SelectedText = znak
            _textForm.SubjectBox.SelectionLength = 0

        ElseIf Rich = False Then


            ' Same steps as the DISP branch, aimed at the plain-text box TXT.
            If AccentKey.Visible Then

                For I = 0 To _textForm.AccentMarks.Items.Count - 1
                    If AccentKey.Text = Mid(_textForm.AccentMarks.Items.Item(I), 1, 1) Then
                        For K = 2 To Len(_textForm.AccentMarks.Items.Item(I))

                            TMPznak = UCase(znak)

                            If TMPznak = Mid(_textForm.AccentMarks.Items.Item(I), K, 1) Then
                                TMPznak = Mid(_textForm.AccentLetters.Items.Item(I), K - 1, 1)
                                Exit For
                            End If
                        Next
                    End If
                Next

                If Asc(znak) > 96 And Asc(znak) < 123 Then TMPznak = LCase(TMPznak)

                znak = TMPznak

            End If

            AccentKey.Visible = False

            If Prepis = True Then
                _textForm.TXT.Focus()
                keybd_event(Keys.Delete, 0, 0, 0)
                keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                If LCase(znak) = "ch" Then
                    _textForm.TXT.Focus()
                    keybd_event(Keys.Delete, 0, 0, 0)
                    keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                End If
            End If

            If UpperCaseShown = True Then znak = UCase(znak)

            If SHstatus = True Then
                Call ShiftFn()
                If znak = "CH" Then znak = "Ch"
            End If

            If TypingKey <> "TAB" Then KeyClick()

            ' Any current selection in TXT is replaced. GoFocus then flags TXT as modified and
            ' gives it focus back.
            _textForm.TXT.SelectedText = znak
            _textForm.TXT.SelectionLength = 0

            Call GoFocus()

        Else

            ' Same steps again, aimed at RtfBox, which is used when Rich is True and no Dstatus or
            ' Mstatus target applies.
            If AccentKey.Visible Then

                For I = 0 To _textForm.AccentMarks.Items.Count - 1
                    If AccentKey.Text = Mid(_textForm.AccentMarks.Items.Item(I), 1, 1) Then
                        For K = 2 To Len(_textForm.AccentMarks.Items.Item(I))

                            TMPznak = UCase(znak)

                            If TMPznak = Mid(_textForm.AccentMarks.Items.Item(I), K, 1) Then
                                TMPznak = Mid(_textForm.AccentLetters.Items.Item(I), K - 1, 1)
                                Exit For
                            End If
                        Next
                    End If
                Next

                If Asc(znak) > 96 And Asc(znak) < 123 Then TMPznak = LCase(TMPznak)

                znak = TMPznak

            End If

            AccentKey.Visible = False

            If Prepis = True Then
                _textForm.RtfBox.Focus()
                keybd_event(Keys.Delete, 0, 0, 0)
                keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                If LCase(znak) = "ch" Then
                    _textForm.RtfBox.Focus()
                    keybd_event(Keys.Delete, 0, 0, 0)
                    keybd_event(Keys.Delete, 0, KEYEVENTF_KEYUP, 0)
                End If
            End If

            If UpperCaseShown = True Then znak = UCase(znak)

            If SHstatus = True Then
                Call ShiftFn()
                If znak = "CH" Then znak = "Ch"
            End If

            If TypingKey <> "TAB" Then KeyClick()

            _textForm.RtfBox.SelectedText = znak

            Call GoFocus()

        End If

        ' Prva is handled once, after whichever box received the text: TXT's caret moves to the
        ' end of its text, and the flag is cleared.
        If Prva = True Then
            _textForm.TXT.SelectionLength = 0
            _textForm.TXT.SelectionStart = _textForm.TXT.Text.Length
            Prva = False
        End If

        ' Closes the undo pair opened at the top of the method.
        Call _textForm.ToRedo()

    End Sub

    ''' <summary>
    ''' Sets the Modified flag and focus after an insertion. In rich mode with Dstatus set, it
    ''' focuses DISP and leaves RtfBox's Modified flag untouched.
    ''' </summary>
    Sub GoFocus()

        If Rich = False Then

            _textForm.TXT.Modified = True
            _textForm.TXT.Focus()

        Else

            If Dstatus = True Then
                DISP.Focus() : Exit Sub
            End If

            _textForm.RtfBox.Modified = True

            _textForm.RtfBox.Focus()


        End If

    End Sub

    ''' <summary>
    ''' The key's Tag holds a virtual-key code. The target box gets focus first, then keybd_event
    ''' sends a press and a release, so the box handles the key as if it were typed.
    ''' </summary>
    Private Sub SysKeys(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyBackspace.Click, KeyEnter.Click, KeyPageDown.Click, KeyPageUp.Click, EndKey.Click, HomeKey.Click, ArrowLeftKey.Click, ArrowUpKey.Click, ArrowDownKey.Click, ArrowRightKey.Click

        ' Only controls named "ENT" and "BKS" change text, so only they are wrapped in undo and
        ' redo.
        If sender.name = "ENT" Or sender.name = "BKS" Then Call _textForm.ToUndo()

        KeyClick()

        VK_KLAVES = sender.tag

        ' These tests all run and the last true one wins. Here an Mstatus target overrides DISP,
        ' unlike Napis, where Dstatus takes priority.
        If Rich = False Then _textForm.TXT.Focus()
        If Rich = True Then _textForm.RtfBox.Focus()
        If Dstatus = True Then DISP.Focus()
        If Mstatus = True And MPole = 1 Then _textForm.ToBox.Focus()
        If Mstatus = True And MPole = 2 Then _textForm.SubjectBox.Focus()

        keybd_event(VK_KLAVES, 0, 0, 0)
        keybd_event(VK_KLAVES, 0, KEYEVENTF_KEYUP, 0)

        ' Here Prva only collapses TXT's selection; Napis and TABkey also move the caret to the
        ' end.
        If Prva = True Then
            _textForm.TXT.SelectionLength = 0
            Prva = False
        End If

        If sender.name = "ENT" Or sender.name = "BKS" Then Call _textForm.ToRedo()

    End Sub

    ''' <summary>
    ''' Inserts TABULATOR spaces, each through its own Napis call inside an outer undo pair. For
    ''' example, with TABULATOR = 4 Napis runs four times and KeyClick once. A value of 0 or less
    ''' inserts nothing. A pending accent is applied to the first space.
    ''' </summary>
    Private Sub TABkey(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAB.Click
        Dim I As Int16

        Call _textForm.ToUndo()

        KeyClick()
        ' TypingKey must be reset after the loop, or every later key would skip KeyClick.
        TypingKey = "TAB"
        For I = 1 To TABULATOR
            Call Napis(" ")
        Next
        TypingKey = ""

        If Prva = True Then
            _textForm.TXT.SelectionLength = 0
            _textForm.TXT.SelectionStart = _textForm.TXT.Text.Length
            Prva = False
        End If

        Call _textForm.ToRedo()

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the settings form closes. Any registry values it changes are picked
    ''' up by the next Timer1_Tick, which re-reads them on every tick.
    ''' </summary>
    Private Sub ShowSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsKey.Click
        setform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Also reached from a right-button press on an X key through WinCtrlFunkcie, which passes its
    ''' MouseEventArgs along as EventArgs.
    ''' </summary>
    Private Sub Cuting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutKey.Click

        Call _textForm.ToUndo()

        Call CutSelection()

        Call _textForm.ToRedo()

    End Sub

    ''' <summary>
    ''' Wrapped in the same undo pair as cutting, even though copying leaves the text unchanged.
    ''' </summary>
    Private Sub Copying(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyKey.Click

        Call _textForm.ToUndo()

        Call CopySelection()

        Call _textForm.ToRedo()

    End Sub

End Class
