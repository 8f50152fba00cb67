' Drives an on-screen keyboard form that sits beside a separate text form (_textForm) and feeds it
' characters and commands. Loading restores the word-wrap flags and plain/rich mode from the
' registry, positions the keyboard, shows the text form and resets case and undo state; closing
' writes the wrap flags back and ends the program. Caps and Shift share CPstatus, SHstatus, the
' key Tags and UpperCaseShown, which together decide whether labels and background show lower or
' upper case, and the Slovak/Czech radio handlers read that same state when relabelling the
' national keys. A combo-box display keeps a ten-entry history whose text can be pasted into the
' editor or started as a process, while mouse-over handlers fill a tip panel from text tables.
Partial Public Class Key : Inherits System.Windows.Forms.Form

#Region " Load "

    Private Sub Key_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The width is fixed before Umiestnit runs because the centring arithmetic there reads
        ' Me.Size.Width; the calculator is later placed 688 pixels to the right so it lands at
        ' this edge.
        Me.Width = 688
        Umiestnit()

        Dim cas As Integer
        rutiny.WINdirectory()
        rutiny.Reg_work()

        ' Registry strings are compared with the number 1 through implicit conversion, so "1"
        ' turns wrap on and any other number leaves it off; the same two keys are written back in
        ' Key_Closed.
        Dim Rd As String = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\rwrap")
        If Rd = 1 Then RichIsWrapped = True Else RichIsWrapped = False

        Rd = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\twrap")
        If Rd = 1 Then IsWrapped = True Else IsWrapped = False

        ' A stored 0 selects plain-text mode on tab 0 using the twrap flag; any other value
        ' selects rich mode on tab 1 using the rwrap flag, and only the flag for the active mode
        ' is applied to its editor here.
        Rd = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\fil")
        If Rd = 0 Then
            Rich = False
            _textForm.TabC.SelectTab(0)
            If IsWrapped = True Then
                _textForm.WrapButton.BorderStyle = BorderStyle.FixedSingle
                _textForm.TXT.WordWrap = True
            End If
        Else
            Rich = True
            _textForm.TabC.SelectTab(1)
            If RichIsWrapped = True Then
                _textForm.WrapButton.BorderStyle = BorderStyle.FixedSingle
                _textForm.RtfBox.WordWrap = True
            End If
        End If
        If Rich = True Then _textForm.TabC.SelectedIndex = 1
        ' The text form is shown before the language routines run and before Klavesnica and Lock
        ' are called.
        _textForm.Show()

        ' Cesky decides which set of rutiny routines fills the texts, the tips and the file menu.
        If Cesky = False Then
            rutiny.SKtexty()
            rutiny.CZtipy()
            rutiny.LoadCzechFileMenu()
        Else
            rutiny.CZtexty()
            rutiny.SKtipy()
            rutiny.LoadSlovakFileMenu()
        End If

        Prepis = False
        Klavesnica()
        Lock()

        Timer1.Enabled = True

        IsBold = False
        IsItalic = False
        IsUnderline = False
        IsStrikethrough = False

        ' Slots 0 through 10 of both undo stacks are cleared, so each array must hold at least 11
        ' entries.
        For cas = 0 To 10
            RichUndoStack(cas) = ""
            TextUndoStack(cas) = ""
        Next

    End Sub

#End Region

#Region " InitialDimensions "

    ''' <summary>
    ''' Places the keyboard horizontally centred and 50 pixels above the bottom of an area whose
    ''' size is read from the registry after res.exe has been run and waited for. The value is split
    ''' at the × sign: the part before it is used as a width, the part after as a height.
    ''' </summary>
    Private Sub Umiestnit()
        Dim Gx, Gy, Lx, Left, Top As Integer
        Dim x As Short
        Dim Head, Tail As String
        Shell("res.exe", AppWinStyle.MinimizedFocus, True)
        rutiny.Reg_work()
        Head = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\res")
        ' x stops on the × sign; if there is none, the loop leaves x one past the end, so Head
        ' keeps the whole string and Tail becomes empty.
        For x = 1 To Len(Head)
            If Mid(Head, x, 1) = "×" Then Exit For
        Next
        Tail = Mid(Head, x + 1)
        Head = Mid(Head, 1, x - 1)
        ' Worked example: "1024×768" with the 688-wide form gives Lx 512, Gx 344 and Left 168, and
        ' Top is 768 minus 50 minus the form height.
        Lx = Head / 2
        Gx = Me.Size.Width / 2
        Gy = Me.Size.Height
        Left = Lx - Gx
        Top = Tail - 50 - Gy
        Me.Left = Left
        Me.Top = Top
    End Sub

#End Region

#Region " Closed "

    ''' <summary>
    ''' Persists both wrap flags as "1" or "0" so Key_Load can restore them, then End stops the
    ''' whole application, text form included.
    ''' </summary>
    Private Sub Key_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        rutiny.Reg_work()
        If IsWrapped = True Then
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\twrap", "1")
        Else
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\twrap", "0")
        End If
        If RichIsWrapped = True Then
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\rwrap", "1")
        Else
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\rwrap", "0")
        End If

        End

    End Sub

#End Region

#Region " Pohyb_klavesnice "

    ''' <summary>
    ''' Only acts while the form cursor is SizeAll, which Pozicia toggles; the form then follows the
    ''' pointer while keeping the offset captured at the click.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, FunctionKeyF17.MouseMove

        If Me.Cursor Is Cursors.SizeAll Then
            Me.Left = MousePosition.X - xpos
            Me.Top = MousePosition.Y - ypos
        End If

    End Sub

    ''' <summary>
    ''' Each click on FunctionKeyF17 records the pointer offset from the form corner and toggles
    ''' drag mode. Example: form at (100,200) and click at (150,210) give an offset of (50,10), so a
    ''' pointer at (300,400) moves the form to (250,390).
    ''' </summary>
    Private Sub Pozicia(ByVal sender As Object, ByVal e As System.EventArgs) Handles FunctionKeyF17.Click

        Dim x1, y1, x2, y2 As Integer
        x1 = Me.Location.X
        y1 = Me.Location.Y
        x2 = MousePosition.X
        y2 = MousePosition.Y

        xpos = x2 - x1
        ypos = y2 - y1

        If Me.Cursor Is Cursors.SizeAll Then
            Me.Cursor = Cursors.Default
            FunctionKeyF17.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.SizeAll
            FunctionKeyF17.Cursor = Cursors.SizeAll
        End If

    End Sub

#End Region

#Region " Switch_form_KBT "

    Private Sub KBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyKbt.Click

        ' The keyboard is made TopMost before the text form is activated, so it stays above the
        ' editor that now has focus.
        Me.TopMost = True
        _textForm.Activate()

    End Sub

    Private Sub DCT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyDct.Click

        _textForm.Activate()

    End Sub

#End Region

#Region " Calculator "

    ''' <summary>
    ''' Nothing happens while Cstatus is True; otherwise a new Calc is opened beside the keyboard's
    ''' right edge, 10 pixels below its top.
    ''' </summary>
    Private Sub CALC_ON_OFF(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyF16.Click

        If Cstatus = True Then Exit Sub

        Dim frmcalc As New Calc

        frmcalc.Top = Me.Top + 10
        frmcalc.Left = Me.Left + 688
        frmcalc.Show()

    End Sub

#End Region

#Region " DEL "

    Private Sub DEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DEL.Click

        ' A non-zero KeyF16.Tag blocks this key; DEL, CAPS and ShiftFn all use the same guard, and
        ' here it runs before KeyClick and GoFocus.
        If KeyF16.Tag <> 0 Then Exit Sub

        KeyClick()
        GoFocus()
        If Prepis = True Then 'Prepisovanie zapnute
            ' Prepis is the state that gets toggled; the key colour mirrors it, cyan while it is
            ' on and white while it is off.
            DEL.ForeColor = Color.White
            Prepis = False
        Else
            DEL.ForeColor = Color.Cyan
            Prepis = True
        End If

    End Sub

#End Region

#Region " CAPSs "

    Private Sub CAPS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAPS.Click

        If KeyF16.Tag <> 0 Then Exit Sub

        KeyClick()
        GoFocus()

        ' When Tag holds the number 0, Not gives -1 and Not -1 gives 0 again, so the later tests
        ' only compare Tag with 0.
        CAPS.Tag = Not CAPS.Tag  'Neguje CAPS tag. Bacha! Nie CAPS.Not, ale NOT CAPS.Tag
        CPstatus = Not CPstatus
        ' Pressing Caps always clears Shift, both its status and its tag, and whitens both Shift
        ' keys, so Caps starts from a single-key state.
        SHstatus = False
        KeyS1.Tag = 0
        KeyS1.ForeColor = Color.White
        KeyS2.ForeColor = Color.White

        If CAPS.Tag = 0 Then 'Normalny klaves
            ' UpperCaseShown is kept in step with the background image so the Slovak/Czech radio
            ' handlers know which case of labels to draw.
            Me.BackgroundImage = _backupStore.BackgroundImage
            UpperCaseShown = False
            LetterKeyZ.Text = LCase(LetterKeyZ.Text)
            LetterKeyY.Text = LCase(LetterKeyY.Text)
            ChKey.Text = LCase(ChKey.Text)
            CAPS.ForeColor = Color.White
            If SlovakRadio.Checked = True Then
                CharKeyDL.Text = "ľ"
                CharKeyDT.Text = "ť"
                NationalKey1.Text = "ď"
                NationalKey2.Text = "ó"
                NationalKey3.Text = "ĺ"
                NationalKey4.Text = "ŕ"
                DŇ.Text = "ň"
                DÔ.Text = "ô"
                DÄ.Text = "ä"
                DÄA.Text = "("
                DŇA.Text = ")"
            Else
                CharKeyDL.Text = "ě"
                CharKeyDT.Text = "ř"
                NationalKey1.Text = "ď"
                NationalKey2.Text = "ó"
                NationalKey3.Text = "ť"
                NationalKey4.Text = "ň"
                DŇ.Text = "'"
                DÔ.Text = "ů"
                DÄ.Text = "("
                DÄA.Text = ")"
                DŇA.Text = "¨"
            End If
        Else 'Velky klaves
            Me.BackgroundImage = _backupStore.UP.BackgroundImage
            CAPS.ForeColor = Color.Cyan
            UpperCaseShown = True
            ' UCase turns the Ch label into "CH" here, whereas ShiftFn sets "Ch" explicitly.
            LetterKeyZ.Text = UCase(LetterKeyZ.Text)
            LetterKeyY.Text = UCase(LetterKeyY.Text)
            ChKey.Text = UCase(ChKey.Text)
            If SlovakRadio.Checked = True Then
                CharKeyDL.Text = "Ľ"
                CharKeyDT.Text = "Ť"
                NationalKey1.Text = "Ď"
                NationalKey2.Text = "Ó"
                NationalKey3.Text = "Ĺ"
                NationalKey4.Text = "Ŕ"
                DŇ.Text = "Ň"
                DÔ.Text = "Ô"
                DÄ.Text = "Ä"
                DÄA.Text = "("
                DŇA.Text = ")"
            Else
                CharKeyDL.Text = "Ě"
                CharKeyDT.Text = "Ř"
                NationalKey1.Text = "Ď"
                NationalKey2.Text = "Ó"
                NationalKey3.Text = "Ť"
                NationalKey4.Text = "Ň"
                DŇ.Text = "'"
                DÔ.Text = "Ů"
                DÄ.Text = "("
                DÄA.Text = ")"
                DŇA.Text = "¨"
            End If
        End If

    End Sub

#End Region

#Region " Shift "

    ''' <summary>
    ''' Both Shift keys share one handler and one state; KeyS1.Tag alone records whether Shift is
    ''' on.
    ''' </summary>
    Private Sub S1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyS1.Click, KeyS2.Click

        KeyClick()
        GoFocus()
        ShiftFn()

    End Sub

    ''' <summary>
    ''' Chooses among four layouts from the Shift tag and CPstatus: Shift alone or Caps alone shows
    ''' upper case, neither shows lower case, and both together cancel out to lower case. The Shift
    ''' keys turn cyan whenever Shift is on, whatever Caps is doing.
    ''' </summary>
    Private Sub ShiftFn()

        ' Here the guard runs after S1_Click has already called KeyClick and GoFocus, unlike DEL
        ' and CAPS where it comes first.
        If KeyF16.Tag <> 0 Then Exit Sub

        KeyS1.Tag = Not KeyS1.Tag
        SHstatus = Not SHstatus

        If KeyS1.Tag = 0 And CPstatus = False Then
            Me.BackgroundImage = _backupStore.BackgroundImage
            KeyS1.ForeColor = Color.White
            KeyS2.ForeColor = Color.White
            UpperCaseShown = False
            LetterKeyZ.Text = LCase(LetterKeyZ.Text)
            LetterKeyY.Text = LCase(LetterKeyY.Text)
            ChKey.Text = LCase(ChKey.Text)
            If SlovakRadio.Checked = True Then
                CharKeyDL.Text = "ľ"
                CharKeyDT.Text = "ť"
                NationalKey1.Text = "ď"
                NationalKey2.Text = "ó"
                NationalKey3.Text = "ĺ"
                NationalKey4.Text = "ŕ"
                DŇ.Text = "ň"
                DÔ.Text = "ô"
                DÄ.Text = "ä"
                DÄA.Text = "("
                DŇA.Text = ")"
            Else
                CharKeyDL.Text = "ě"
                CharKeyDT.Text = "ř"
                NationalKey1.Text = "ď"
                NationalKey2.Text = "ó"
                NationalKey3.Text = "ť"
                NationalKey4.Text = "ň"
                DŇ.Text = "'"
                DÔ.Text = "ů"
                DÄ.Text = "("
                DÄA.Text = ")"
                DŇA.Text = "¨"
            End If
        ElseIf KeyS1.Tag <> 0 And CPstatus = False Then
            Me.BackgroundImage = _backupStore.UP.BackgroundImage
            KeyS1.ForeColor = Color.Cyan
            KeyS2.ForeColor = Color.Cyan
            UpperCaseShown = True
            LetterKeyZ.Text = UCase(LetterKeyZ.Text)
            LetterKeyY.Text = UCase(LetterKeyY.Text)
            ChKey.Text = "Ch"
            If SlovakRadio.Checked = True Then
                CharKeyDL.Text = "Ľ"
                CharKeyDT.Text = "Ť"
                NationalKey1.Text = "Ď"
                NationalKey2.Text = "Ó"
                NationalKey3.Text = "Ĺ"
                NationalKey4.Text = "Ŕ"
                DŇ.Text = "Ň"
                DÔ.Text = "Ô"
                DÄ.Text = "Ä"
                DÄA.Text = "("
                DŇA.Text = ")"
            Else
                CharKeyDL.Text = "Ě"
                CharKeyDT.Text = "Ř"
                NationalKey1.Text = "Ď"
                NationalKey2.Text = "Ó"
                NationalKey3.Text = "Ť"
                NationalKey4.Text = "Ň"
                DŇ.Text = "'"
                DÔ.Text = "Ů"
                DÄ.Text = "("
                DÄA.Text = ")"
                DŇA.Text = "¨"
            End If
        ElseIf KeyS1.Tag = 0 And CPstatus = True Then
            ' Caps alone gives upper-case labels while both Shift keys stay white, because Shift
            ' itself is off.
            Me.BackgroundImage = _backupStore.UP.BackgroundImage
            KeyS1.ForeColor = Color.White
            KeyS2.ForeColor = Color.White
            UpperCaseShown = True
            LetterKeyZ.Text = UCase(LetterKeyZ.Text)
            LetterKeyY.Text = UCase(LetterKeyY.Text)
            ChKey.Text = "Ch"
            If SlovakRadio.Checked = True Then
                CharKeyDL.Text = "Ľ"
                CharKeyDT.Text = "Ť"
                NationalKey1.Text = "Ď"
                NationalKey2.Text = "Ó"
                NationalKey3.Text = "Ĺ"
                NationalKey4.Text = "Ŕ"
                DŇ.Text = "Ň"
                DÔ.Text = "Ô"
                DÄ.Text = "Ä"
                DÄA.Text = "("
                DŇA.Text = ")"
            Else
                CharKeyDL.Text = "Ě"
                CharKeyDT.Text = "Ř"
                NationalKey1.Text = "Ď"
                NationalKey2.Text = "Ó"
                NationalKey3.Text = "Ť"
                NationalKey4.Text = "Ň"
                DŇ.Text = "'"
                DÔ.Text = "Ů"
                DÄ.Text = "("
                DÄA.Text = ")"
                DŇA.Text = "¨"
            End If
        ElseIf KeyS1.Tag <> 0 And CPstatus = True Then
            ' Shift pressed while Caps is on shows lower case, but the Shift keys turn cyan to
            ' show that Shift is active.
            Me.BackgroundImage = _backupStore.BackgroundImage
            KeyS1.ForeColor = Color.Cyan
            KeyS2.ForeColor = Color.Cyan
            UpperCaseShown = False
            LetterKeyZ.Text = LCase(LetterKeyZ.Text)
            LetterKeyY.Text = LCase(LetterKeyY.Text)
            ChKey.Text = LCase(ChKey.Text)
            If SlovakRadio.Checked = True Then
                CharKeyDL.Text = "ľ"
                CharKeyDT.Text = "ť"
                NationalKey1.Text = "ď"
                NationalKey2.Text = "ó"
                NationalKey3.Text = "ĺ"
                NationalKey4.Text = "ŕ"
                DŇ.Text = "ň"
                DÔ.Text = "ô"
                DÄ.Text = "ä"
                DÄA.Text = "("
                DŇA.Text = ")"
            Else
                CharKeyDL.Text = "ě"
                CharKeyDT.Text = "ř"
                NationalKey1.Text = "ď"
                NationalKey2.Text = "ó"
                NationalKey3.Text = "ť"
                NationalKey4.Text = "ň"
                DŇ.Text = "'"
                DÔ.Text = "ů"
                DÄ.Text = "("
                DÄA.Text = ")"
                DŇA.Text = "¨"
            End If
        End If

    End Sub

#End Region

#Region " Znaky "

    Private Sub International(ByVal sender As Object, ByVal e As System.EventArgs) Handles NationalKey1.Click, NationalKey3.Click, NationalKey2.Click, NationalKey4.Click

        If KeyF16.Tag <> 0 AndAlso (sender.name = "Kx1" Or sender.name = "Kx2" Or sender.name = "Kx3" Or sender.name = "Kx4") Then Exit Sub
        ' The key's current label is what is passed to Napis, so the character typed follows
        ' whichever case the labels show.
        Napis(sender.text)

    End Sub

#End Region

#Region "Displej_Klávesnice "

    Private Sub SK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlovakRadio.CheckedChanged

        ' Caps and ShiftFn set UpperCaseShown to True only while uppercase labels are showing.
        If UpperCaseShown = False Then
            CharKeyDL.Text = "ľ"
            CharKeyDT.Text = "ť"
            NationalKey1.Text = "ď"
            NationalKey2.Text = "ó"
            NationalKey3.Text = "ĺ"
            NationalKey4.Text = "ŕ"
            DŇ.Text = "ň"
            DÔ.Text = "ô"
            DÄ.Text = "ä"
            DÄA.Text = "("
            DŇA.Text = ")"
        ElseIf (CPstatus = True And SHstatus = False) Or (CPstatus = False And SHstatus = True) Then
            CharKeyDL.Text = "Ľ"
            CharKeyDT.Text = "Ť"
            NationalKey1.Text = "Ď"
            NationalKey2.Text = "Ó"
            NationalKey3.Text = "Ĺ"
            NationalKey4.Text = "Ŕ"
            DŇ.Text = "Ň"
            DÔ.Text = "Ô"
            DÄ.Text = "Ä"
            DÄA.Text = "("
            DŇA.Text = ")"
        End If

    End Sub

    ''' <summary>
    ''' Mirrors SK_CheckedChanged with the Czech label set; it uses the same lower-case test and the
    ''' same one-of-Caps-or-Shift rule for upper case.
    ''' </summary>
    Private Sub CZ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CzechRadio.CheckedChanged

        If UpperCaseShown = False Then
            CharKeyDL.Text = "ě"
            CharKeyDT.Text = "ř"
            NationalKey1.Text = "ď"
            NationalKey2.Text = "ó"
            NationalKey3.Text = "ť"
            NationalKey4.Text = "ň"
            DŇ.Text = "'"
            DÔ.Text = "ů"
            DÄ.Text = "("
            DÄA.Text = ")"
            DŇA.Text = "¨"
        ElseIf (CPstatus = True And SHstatus = False) Or (CPstatus = False And SHstatus = True) Then
            CharKeyDL.Text = "Ě"
            CharKeyDT.Text = "Ř"
            NationalKey1.Text = "Ď"
            NationalKey2.Text = "Ó"
            NationalKey3.Text = "Ť"
            NationalKey4.Text = "Ň"
            DŇ.Text = "'"
            DÔ.Text = "Ů"
            DÄ.Text = "("
            DÄA.Text = ")"
            DŇA.Text = "¨"
        End If

    End Sub

    ''' <summary>
    ''' Clicking the display sets Dstatus and forces Rich to False; nothing here resets Dstatus.
    ''' </summary>
    Private Sub AktivaciaDispleja(ByVal sender As Object, ByVal e As System.EventArgs) Handles DISP.Click

        Dstatus = True
        Rich = False

    End Sub

#End Region

#Region " Navratove sipky "

    Private Sub BOXen_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BlueArrowBox.MouseUp
        ' Each arrow box is hidden on MouseDown and shown again on MouseUp, giving a pressed look.
        BlueArrowBox.Visible = True
    End Sub

    Private Sub BOXgo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GreenArrowBox.MouseUp
        GreenArrowBox.Visible = True
    End Sub

    ''' <summary>
    ''' Inserts the display text into whichever editor Rich selects, replacing its current
    ''' selection, then records that text in the history. An empty display does nothing.
    ''' </summary>
    Private Sub ZelenaSipka(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GreenArrowBox.MouseDown

        GreenArrowBox.Visible = False

        If DISP.Text = "" Then Exit Sub

        If Rich = False Then
            _textForm.TXT.SelectedText = DISP.Text
        ElseIf Rich = True Then
            _textForm.RtfBox.SelectedText = DISP.Text
        End If

        SaveDisplay()

    End Sub

    Private Sub ModraSipka(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BlueArrowBox.MouseDown

        ' TopMost is dropped first, so the keyboard does not stay above whatever gets started.
        TopMost = False
        BlueArrowBox.Visible = False
        If DISP.Text = "" Then Exit Sub
        ' While Mstatus is True nothing is started, and the box stays hidden until MouseUp.
        If Mstatus = True Then Exit Sub

        On Error GoTo prob1
        ' The display text is passed to Process.Start as a file or command; only a successful
        ' start is saved to the history, and any error jumps to prob1.
        Process.Start(DISP.Text) : SaveDisplay() : Exit Sub

prob1:
        ' CzechMessages picks the language of the error message; the box is then made visible
        ' again.
        If CzechMessages = False Then
            MsgBox("Windows nemôže nájsť uvedený súbor!", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Windows nemůže najít uvedený soubor!", MsgBoxStyle.Exclamation)
        End If
        BlueArrowBox.Visible = True : Exit Sub

    End Sub

    ''' <summary>
    ''' Keeps up to ten recent display texts in DisplayTexts(1..10), newest first, with slot 0
    ''' unused. A text already present anywhere in the list leaves the list unchanged instead of
    ''' moving to the front.
    ''' </summary>
    Sub SaveDisplay()

        Dim cas As Integer

        For cas = 1 To 10
            If DisplayTexts(cas) = DISP.Text Then
                Exit Sub
            End If
        Next

        ' Every entry moves one slot down and entry 10 falls off, so with A, B, C stored, saving D
        ' gives D, A, B, C.
        For cas = 10 To 2 Step -1
            DisplayTexts(cas) = DisplayTexts(cas - 1)
        Next

        DisplayTexts(1) = DISP.Text
        DISP.Items.Clear()

        ' The drop-down is rebuilt from slot 1 and stops at the first empty slot, so the list
        ' holds no blank entries.
        For cas = 1 To 10
            If DisplayTexts(cas) = "" Then Exit For
            DISP.Items.Add(DisplayTexts(cas))
        Next

    End Sub

#End Region

#Region " Popisky "

    Private Sub WinCtrl_popisky(ByVal sender As Object, ByVal e As System.EventArgs) Handles LetterKeyO.MouseEnter, LetterKeyP.MouseEnter, LetterKeyR.MouseEnter, LetterKeyE.MouseEnter, LetterKeyZ.MouseEnter, LetterKeyV.MouseEnter, LetterKeyC.MouseEnter, LetterKeyX.MouseEnter, LetterKeyY.MouseEnter, LetterKeyF.MouseEnter, LetterKeyS.MouseEnter, LetterKeyD.MouseEnter, LetterKeyL.MouseEnter, LetterKeyM.MouseEnter, LetterKeyN.MouseEnter, SpecialKeyLabelPP.MouseEnter, SpecialKeyLabelZZ.MouseEnter, SpecialKeyLabelRR.MouseEnter, SpecialKeyLabelEE.MouseEnter, SpecialKeyLabelLL.MouseEnter, SpecialKeyLabelFF.MouseEnter, SpecialKeyLabelDD.MouseEnter, SpecialKeyLabelSS.MouseEnter, SpecialKeyLabelNN.MouseEnter, SpecialKeyLabelVV.MouseEnter, SpecialKeyLabelCC.MouseEnter, SpecialKeyLabelXX.MouseEnter, SpecialKeyLabelYY.MouseEnter

        Dim tmp As String

        ' A tab index above 20 is lowered by 20 and written back to the control, so a key at 23
        ' maps to tip 3 and later entries see the reduced value.
        If sender.tabindex > 20 Then
            sender.tabindex = sender.tabindex - 20
        End If
        ' After that reduction, indexes above 15 show no tip.
        If sender.tabindex > 15 Then Exit Sub

        ' Tips 10 and 11 are swapped when the key labelled Z currently reads Y, so each of those
        ' two keys gets the tip for the letter it actually shows.
        If sender.tabindex = 10 Or sender.tabindex = 11 Then
            tmp = UCase(LetterKeyZ.Text)
            If sender.tabindex = 10 And tmp = "Z" Then TipPanel.Text = ShellTexts(10)
            If sender.tabindex = 10 And tmp = "Y" Then TipPanel.Text = ShellTexts(11)
            If sender.tabindex = 11 And tmp = "Z" Then TipPanel.Text = ShellTexts(11)
            If sender.tabindex = 11 And tmp = "Y" Then TipPanel.Text = ShellTexts(10)
        Else
            TipPanel.Text = ShellTexts(sender.tabindex)
            ' FNstatus holds the hovered index only on this branch; keys 10 and 11 leave it
            ' unchanged, and MouseLeave resets it to 0.
            FNstatus = (sender.tabindex)
        End If

    End Sub

    Private Sub WinCtrl_prec_popisky(ByVal sender As Object, ByVal e As System.EventArgs) Handles LetterKeyO.MouseLeave, LetterKeyP.MouseLeave, LetterKeyR.MouseLeave, LetterKeyE.MouseLeave, LetterKeyZ.MouseLeave, LetterKeyV.MouseLeave, LetterKeyC.MouseLeave, LetterKeyX.MouseLeave, LetterKeyY.MouseLeave, LetterKeyF.MouseLeave, LetterKeyS.MouseLeave, LetterKeyD.MouseLeave, LetterKeyL.MouseLeave, LetterKeyM.MouseLeave, LetterKeyN.MouseLeave, SpecialKeyLabelPP.MouseLeave, SpecialKeyLabelZZ.MouseLeave, SpecialKeyLabelRR.MouseLeave, SpecialKeyLabelEE.MouseLeave, SpecialKeyLabelLL.MouseLeave, SpecialKeyLabelFF.MouseLeave, SpecialKeyLabelDD.MouseLeave, SpecialKeyLabelSS.MouseLeave, SpecialKeyLabelNN.MouseLeave, SpecialKeyLabelVV.MouseLeave, SpecialKeyLabelCC.MouseLeave, SpecialKeyLabelXX.MouseLeave, SpecialKeyLabelYY.MouseLeave

        TipPanel.Text = ""
        FNstatus = 0

    End Sub

    Private Sub Funkcne_popisky(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeyF16.MouseEnter, FunctionKeyF17.MouseEnter, FunctionKeyF15.MouseEnter, ZoomKey.MouseEnter, ClipboardKey.MouseEnter, PasteKey.MouseEnter, CopyKey.MouseEnter, CutKey.MouseEnter, SaveAsKey.MouseEnter, SaveKey.MouseEnter, OpenKey.MouseEnter, NewKey.MouseEnter, RedoKey.MouseEnter, UndoKey.MouseEnter, PrintKey.MouseEnter, HelpKey.MouseEnter, SettingsKey.MouseEnter

        Dim tmp As String

        ' The tip index is the control name with its first character dropped and converted with
        ' CInt; a name such as X12 would select FileMenuTexts(12).
        tmp = Mid(sender.name, 2)
        TipPanel.Text = FileMenuTexts(CInt(tmp))

    End Sub

#End Region

End Class
