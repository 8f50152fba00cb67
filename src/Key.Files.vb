' Runs the Key form's clipboard, undo, file, print and extra buttons against _textForm, where Rich
' picks whether the plain TXT box or the RtfBox is acted on. Each box keeps its own state: Tname
' and Rname hold its save path, with empty meaning the next save must ask for one, and modT and
' modR mark unsaved changes, cleared after a write, a load or New. SaveTest runs before New and
' Open. Printing stores the text in textToPrint, and the preview pulls pages through
' PrintDocument1_PrintPage, which tracks progress in _printedLength.
Imports System.IO

Imports System.Drawing.Printing

Partial Public Class Key
    Inherits System.Windows.Forms.Form

#Region " Vyrez-Kopie-Vloz "

    ''' <summary>
    ''' Text in Clip, filled by picking a LogForm entry, takes priority and replaces the selection
    ''' of the active box. Only when Clip is empty does the system clipboard paste run. Both routes
    ''' are wrapped in _textForm.ToUndo and ToRedo.
    ''' </summary>
    Private Sub Pasting(ByVal sender As System.Object, ByVal e As EventArgs) Handles PasteKey.Click
        Call _textForm.ToUndo()
        If Clip <> "" Then
            If Not Rich Then
                _textForm.TXT.SelectedText = Clip
            ElseIf Rich Then
                _textForm.RtfBox.SelectedText = Clip
            End If
            Call _textForm.ToRedo()
            Exit Sub
        End If
        Call PasteSelection()
        Call _textForm.ToRedo()

    End Sub

    Public Sub CutSelection()
        ' Emptying Clip makes the next PasteKey take what was just cut from the system clipboard
        ' instead of an older log entry.
        Clip = ""
        If Not Rich Then
            _textForm.TXT.Cut()
        ElseIf Rich Then
            _textForm.RtfBox.Cut()
        End If
    End Sub

    Public Sub CopySelection()
        ' Cleared for the same reason as in CutSelection, so a paste returns what was just copied.
        Clip = ""
        If Not Rich Then
            _textForm.TXT.Copy()
        ElseIf Rich Then
            _textForm.RtfBox.Copy()
        End If
    End Sub

    Public Sub PasteSelection()
        If Not Rich Then
            _textForm.TXT.Paste()
        ElseIf Rich Then
            _textForm.RtfBox.Paste()
        End If
    End Sub

#End Region

#Region " Clipbrd, Undo-redo, New-Open-Save-Save as "

    Private Sub ShowClipbrd(ByVal sender As System.Object, ByVal e As EventArgs) Handles ClipboardKey.Click
        TopMost = False
        Shell("clipbrd.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ActionUndo(ByVal sender As System.Object, ByVal e As EventArgs) Handles UndoKey.Click
        ' Replacing the text moves the caret, so the caret positions of both boxes are saved first
        ' and put back after Spat.
        Tpos = _textForm.TXT.SelectionStart
        Rpos = _textForm.RtfBox.SelectionStart
        Spat()
        _textForm.TXT.SelectionStart = Tpos
        _textForm.RtfBox.SelectionStart = Rpos
        GoFocus()
    End Sub

    Private Sub ActionRedo(ByVal sender As System.Object, ByVal e As EventArgs) Handles RedoKey.Click
        Tpos = _textForm.TXT.SelectionStart
        Rpos = _textForm.RtfBox.SelectionStart
        StepForward()
        _textForm.TXT.SelectionStart = Tpos
        _textForm.RtfBox.SelectionStart = Rpos
        GoFocus()
    End Sub

    Private Sub NewFile(ByVal sender As System.Object, ByVal e As EventArgs) Handles NewKey.Click
        SaveTest()
        If Not Rich Then
            ' An empty path makes the next Save ask for a file name instead of overwriting the
            ' previous file.
            Tname = ""
            TXTfileName = "Nový.txt"
            _textForm.TXT.Text = ""
            ' Cleared after the text, whose TextChanged sets it again.
            modT = False

        Else
            Rname = ""
            RTFfileName = "Nový.rtf"
            _textForm.RtfBox.Text = ""
            modR = False
        End If
    End Sub

    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As EventArgs) Handles OpenKey.Click
        SaveTest()
        If Not Rich Then
            OpenTXT()
        Else
            OpenRTF()
        End If
    End Sub

    ''' <summary>
    ''' With a known path the file is overwritten silently; a new box goes through the save dialog
    ''' first.
    ''' </summary>
    Private Sub SaveFile(ByVal sender As System.Object, ByVal e As EventArgs) Handles SaveKey.Click
        If Not Rich Then
            SavingTXT()
        Else
            SavingRTF()
        End If
    End Sub

    Private Sub AsFile(ByVal sender As System.Object, ByVal e As EventArgs) Handles SaveAsKey.Click
        If Not Rich Then
            ' Clearing the path forces the dialog. If that dialog is cancelled the path stays
            ' empty, so the next plain Save asks again too.
            Tname = ""
            SavingTXT()
        Else
            Rname = ""
            SavingRTF()
        End If
    End Sub

#End Region

#Region " Shell-Synchro-Save"

    ''' <summary>
    ''' Asks only about the active box; CloseTest asks about both. The text is Slovak unless
    ''' CzechMessages is set.
    ''' </summary>
    Public Sub SaveTest()
        ' Answering No only skips saving: NewFile and OpenFile still go on and replace the text,
        ' so the changes are lost. Cancelling the save dialog after Yes has the same effect.
        Dim Pols As String
        Dim DIA As MsgBoxResult
        Pols = "Obsah súboru sa zmenil!" & ControlChars.NewLine & "Chcete ho uložiť?"
        If CzechMessages = True Then
            Pols = "Obsah souboru se změnil!" & ControlChars.NewLine & "Chcete jej uložit?"
        End If
        If Not Rich Then
            If modT = True Then
                'Dialog zdomanda pred ulozenim uloha
                DIA = MsgBox(Pols, MsgBoxStyle.YesNo)
                If DIA = MsgBoxResult.No Then Exit Sub
                Call SavingTXT()
            End If
        Else
            If modR = True Then
                DIA = MsgBox(Pols, MsgBoxStyle.YesNo)
                If DIA = MsgBoxResult.No Then Exit Sub
                Call SavingRTF()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks both boxes in turn, TXT then RTF, whatever Rich is. A No on the TXT question jumps to
    ''' skok so the RTF box is still asked about, while a No on RTF ends the check.
    ''' </summary>
    Public Sub CloseTest()
        Dim DIA As MsgBoxResult
        Dim Pols As String
        If modT = True Then
            'Dialog zdomanda pred ulozenim TXT
            Pols = "Obsah súboru TXT sa zmenil!" & ControlChars.NewLine & "Chcete ho uložiť?"
            If CzechMessages = True Then
                Pols = "Obsah souboru TXT se změnil!" & ControlChars.NewLine & "Chcete jej uložit?"
            End If
            DIA = MsgBox(Pols, MsgBoxStyle.YesNo)
            If DIA = MsgBoxResult.No Then GoTo skok
            Call SavingTXT()
        End If
skok:
        If modR = True Then
            'Dialog zdomanda pred ulozenim RTF
            Pols = "Obsah súboru RTF sa zmenil!" & ControlChars.NewLine & "Chcete ho uložiť?"
            If CzechMessages = True Then
                Pols = "Obsah souboru RTF se změnil!" & ControlChars.NewLine & "Chcete jej uložit?"
            End If
            DIA = MsgBox(Pols, MsgBoxStyle.YesNo)
            If DIA = MsgBoxResult.No Then Exit Sub
            Call SavingRTF()
        End If

    End Sub

    Public Sub SavingTXT()
        TopMost = False
        Dim Ulož As System.IO.StreamWriter
        ' Only a box with no path shows the dialog; the chosen name is kept in Tname so later
        ' saves reuse it.
        If Tname = "" Then
            SaveFileDialog1.DefaultExt = "txt"
            SaveFileDialog1.Filter = "Textové súbory(*.txt)|*.txt|HTML súbory(*.html)|*.html|HTM súbory(*.htm)|*.htm"
            SaveFileDialog1.FilterIndex = 1
            ' On cancel nothing is written and modT keeps its value.
            If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Or SaveFileDialog1.FileName = "" Then
                TopMost = True
                Exit Sub
            End If
            Tname = SaveFileDialog1.FileName
        End If
        TopMost = False
        ' StreamWriter with a path creates or truncates the file and writes UTF-8, whatever
        ' encoding the file had when it was opened.
        Ulož = New System.IO.StreamWriter(Tname)
        Ulož.Write(_textForm.TXT.Text)
        Ulož.Close()
        Ulož = Nothing
        _textForm.TXT.SelectionStart = 0
        _textForm.TXT.SelectionLength = 0
        modT = False
        TopMost = True
        TXTfileName = Tname
        _textForm.Text = TXTfileName
    End Sub

    ''' <summary>
    ''' RichTextBox.SaveFile with a path writes the box as RTF, formatting included; a box with no
    ''' path first gets a name from the dialog with the RTF filter.
    ''' </summary>
    Public Sub SavingRTF()
        TopMost = False
        If Rname = "" Then
            SaveFileDialog1.Filter = "Súbory RTF(*.rtf)|*.RTF"
            SaveFileDialog1.DefaultExt = "rtf"
            If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Or SaveFileDialog1.FileName = "" Then
                TopMost = True
                Exit Sub
            End If
            Rname = SaveFileDialog1.FileName
        End If
        _textForm.RtfBox.SaveFile(Rname)
        modR = False
        TopMost = True
        RTFfileName = Rname
        _textForm.Text = RTFfileName
    End Sub

#End Region

#Region " Open "

    Public Sub OpenTXT()
        TopMost = False
        OpenFileDialog1.DefaultExt = "TXT"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Textové súbory(*.txt)|*.txt|HTML súbory(*.html)|*.html|HTM súbory(*.htm)|*.htm"
        OpenFileDialog1.FilterIndex = 1
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            TopMost = True
            Exit Sub
        End If
        ' StreamReader detects a byte order mark and otherwise reads UTF-8; the whole file goes
        ' into TXT at once.
        Dim Nacitaj As New StreamReader(OpenFileDialog1.FileName)
        _textForm.TXT.Text = Nacitaj.ReadToEnd
        Nacitaj.Close()
        Nacitaj = Nothing
        _textForm.TXT.SelectionStart = 0
        _textForm.TXT.SelectionLength = 0
        Tname = OpenFileDialog1.FileName
        _textForm.Text = Tname
        TXTfileName = Tname
        ' Cleared last because filling TXT above marks it modified again.
        modT = False
        TopMost = True
    End Sub

    Public Sub OpenRTF()
        OpenFileDialog1.Filter = "Súbory RTF(*.rtf)|*.RTF"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            TopMost = True
            Exit Sub
        End If
        Rname = OpenFileDialog1.FileName
        _textForm.RtfBox.LoadFile(Rname)
        modR = False
        RTFfileName = Rname
        _textForm.Text = RTFfileName
        TopMost = True
    End Sub

#End Region

#Region " Print "

    Public Sub Printing(ByVal sender As System.Object, ByVal e As EventArgs) Handles PrintKey.Click
        Dim Print As String
        Dim hb As String
        TopMost = False
        ' Rich content with any text skips the preview: it is written as RTF to a fresh temporary
        ' file, and its quoted path is passed to a print command through Shell. An empty RtfBox
        ' falls through to the plain-text path.
        If Rich And Not _textForm.RtfBox.Text = "" Then
            hb = Path.GetTempFileName()
            _textForm.RtfBox.SaveFile(hb, RichTextBoxStreamType.RichText)
            Print = "print """ + hb + """"
            Shell(Print, AppWinStyle.MinimizedFocus)
            Exit Sub
        End If
        If _textForm.TXT.Text = "" Then Exit Sub
        TopMost = False
        textToPrint = _textForm.TXT.Text
        ' The dialog edits the current defaults; they are copied back only on OK, so Cancel keeps
        ' the previous layout.
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        If PageSetupDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        End If
        Try
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.Width = 500
            PrintPreviewDialog1.Height = 700
            ' Showing the preview runs PrintDocument1, which raises PrintPage for each page; an
            ' exception there surfaces in the Catch below.
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            Dim pols As String = "Pri tlači sa vyskytla chyba!"
            If CzechMessages = True Then
                pols = "Při tisku se vyskytla chyba!"
            End If
            MsgBox(pols & ControlChars.NewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each call lays out one page: it builds the print font, works out the printable rectangle,
    ''' measures how many of the unprinted characters fit, draws them and advances _printedLength
    ''' until the whole text is out.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Kod As Integer
        Dim Popis As Drawing.StringFormat
        Dim ZeScri As Integer
        Dim RadkyNaStranu As Integer

        Dim x As Integer
        Dim y As Integer
        Dim obdlzHeight As Integer
        Dim obdlzWidth As Integer


        ' FontStyle is a flag enum and each style is a distinct bit, so adding them gives the same
        ' result as Or.
        Dim fs As FontStyle = FontStyle.Regular
        If IsBold Then
            fs = fs + FontStyle.Bold
        End If
        If IsItalic Then
            fs = fs + FontStyle.Italic
        End If
        If IsUnderline Then
            fs = fs + FontStyle.Underline
        End If
        If IsStrikethrough Then
            fs = fs + FontStyle.Strikeout
        End If

        Dim Praca As New Drawing.Font(_textForm.TXT.Font.Name, _textForm.TXT.Font.Size, fs)
        Dim PrtSettings As PageSettings = PrintDocument1.DefaultPageSettings
        ' Printable area is paper minus margins, in hundredths of an inch: 850 x 1100 paper with
        ' margins of 100 gives 650 x 900.
        obdlzHeight = PrtSettings.PaperSize.Height - PrtSettings.Margins.Top - PrtSettings.Margins.Bottom
        obdlzWidth = PrtSettings.PaperSize.Width - PrtSettings.Margins.Left - PrtSettings.Margins.Right
        x = PrintDocument1.DefaultPageSettings.Margins.Left
        y = PrintDocument1.DefaultPageSettings.Margins.Top
        PrtSettings = Nothing
        ' PaperSize stays in portrait terms, so for landscape width and height swap: 650 x 900
        ' becomes 900 x 650.
        If PrintDocument1.DefaultPageSettings.Landscape = True Then
            Kod = obdlzHeight
            obdlzHeight = obdlzWidth
            obdlzWidth = Kod

        End If
        RadkyNaStranu = CInt(obdlzHeight / Praca.Height())
        Dim RectangleF As New RectangleF(x, y, obdlzWidth, obdlzHeight)
        ' LineLimit makes measuring and drawing keep only whole lines, so a line cut at the bottom
        ' is left for the next page.
        Popis = New StringFormat(StringFormatFlags.LineLimit)
        ' Mid is 1-based, so _printedLength + 1 starts at the first unprinted character; ZeScri
        ' receives the number of characters that fit and Kod the number of lines filled.
        e.Graphics.MeasureString(Mid(textToPrint, _printedLength + 1), Praca, _
                New SizeF(obdlzWidth, obdlzHeight), Popis, ZeScri, Kod)
        e.Graphics.DrawString(Mid(textToPrint, _printedLength + 1), Praca, Brushes.Black, RectangleF, Popis)
        Praca.Dispose()
        ' Example: 5000 characters with 1800 fitting per page give 1800, 3600, then 5000, so three
        ' pages; the reset to 0 lets the next print start from the top.
        _printedLength = _printedLength + ZeScri
        If _printedLength < textToPrint.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            _printedLength = 0
        End If
    End Sub

    Private Sub Zoom(ByVal sender As System.Object, ByVal e As EventArgs) Handles ZoomKey.Click
        Dim zoom2 As New Lupa2
        zoom2.Show()
    End Sub

    ''' <summary>
    ''' Toggles the mail fields on _textForm, with Mstatus holding whether they are shown. Captions
    ''' are reset to the current language on every click, and showing the fields puts focus in
    ''' ToBox.
    ''' </summary>
    Private Sub Mail(ByVal sender As System.Object, ByVal e As EventArgs) Handles FunctionKeyF15.Click
        With _textForm
            If CzechMessages = True Then
                .SubjectLabel.Text = "Předmět:"
                .SendButton.Text = "Odeslat"
            Else
                .SubjectLabel.Text = "Predmet:"
                .SendButton.Text = "Odoslať"
            End If

            If Mstatus = True Then
                Mstatus = False
                .ToLabel.Visible = False
                .SubjectLabel.Visible = False
                .ToBox.Visible = False
                .SubjectBox.Visible = False
                .SendButton.Visible = False
                .BackgroundPicture.Visible = False
            Else
                Mstatus = True
                MPole = 1
                .ToLabel.Visible = True
                .SubjectLabel.Visible = True
                .ToBox.Visible = True
                .SubjectBox.Visible = True
                .SendButton.Visible = True
                .BackgroundPicture.Visible = True
                _textForm.ToBox.Focus()
            End If
        End With
    End Sub

    Private Sub Help(ByVal sender As System.Object, ByVal e As EventArgs) Handles HelpKey.Click
        TopMost = False
        System.Diagnostics.Process.Start("help.chm")
    End Sub

#End Region

#Region " UNI lištička "

    Private Sub UNI_ON_OFF(ByVal sender As System.Object, ByVal e As EventArgs) Handles UnicodeToggleKey.Click
        ' Opens a DiaForm only while Ustatus is False, 525 pixels right of and 10 below this
        ' form's corner.
        If Ustatus = True Then Exit Sub
        Dim uniForm As New DiaForm
        uniForm.Top = Me.Top + 10
        uniForm.Left = Me.Left + 525
        uniForm.Show()
    End Sub

#End Region

#Region " Undo - Redo "

    ''' <summary>
    ''' Slot 1 holds the newest undo state. Restoring it and then shifting slots 2 to 10 down one
    ''' place drops it: with A, B, C in slots 1 to 3, A is shown and B, C remain. Slot 10 keeps its
    ''' value.
    ''' </summary>
    Public Sub Spat()
        Dim N As Integer
        If Not Rich Then
            _textForm.TXT.Text = TextUndoStack(1)
            For N = 1 To 9
                TextUndoStack(N) = TextUndoStack(N + 1)
            Next
            Exit Sub
        End If
        If Rich Then
            _textForm.RtfBox.Rtf = RichUndoStack(1)
            For N = 1 To 9
                RichUndoStack(N) = RichUndoStack(N + 1)
            Next
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Redo has one level: it restores whatever slot 0 of the active stack holds and leaves both
    ''' stacks unchanged.
    ''' </summary>
    Public Sub StepForward()
        If Not Rich Then
            _textForm.TXT.Text = TextUndoStack(0)
            Exit Sub
        End If
        If Rich Then
            _textForm.RtfBox.Rtf = RichUndoStack(0)
            Exit Sub
        End If
    End Sub

#End Region

End Class
