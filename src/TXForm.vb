''' <summary>
''' Drives a two-mode editor window with a plain TextBox (TXT) and a RichTextBox (RtfBox) on tabs,
''' and one toolbar whose buttons act on whichever editor the shared Rich flag selects. Most editing
''' handlers follow the same order: an optional warning through Formatovanie and NoValue, then
''' ToUndo to snapshot the content, then the change, then ToRedo to record the result in slot 0 of
''' that mode's undo array. Plain mode keeps its style and wrap state in the Is* flags and rich mode
''' in the RichIs* flags. A timer keeps the toolbar in step with the rich selection. Settings are
''' read from and written back to the registry, and a mail panel passes the text on as a mailto URI.
''' </summary>
Public Class TXForm
    ''' <summary>
    ''' Holds the DiaForm whose Dia and OK lists are the lookup table for Diakritika; no other
    ''' member here uses it.
    ''' </summary>
    Private unic As New DiaForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Základ"
    Private Sub TXForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListFontFamilies()
        DefaultStyleButton.Focus()
        ' The Load sender and arguments are passed through because DefaultSada is also the
        ' DefaultStyleButton click handler.
        DefaultSada(sender, e)
        ZmenaSady()
        ' Captured after the fonts are applied, so Vyber_RTF_TXT has a plain-mode family and size
        ' to restore when the user returns from the rich tab.
        oldSada = FontFamilyBox.Text
        oldSize = Velkost.Text
    End Sub

    ''' <summary>
    ''' Reg_work runs before each registry access in this class. Here both wrap flags are saved as
    ''' "1" or "0" for the next session, and then End terminates the whole application, not just
    ''' this form.
    ''' </summary>
    Private Sub TXForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Reg_work()
        If IsWrapped Then
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\twrap", "1")
        Else
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\twrap", "0")
        End If
        If RichIsWrapped Then
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\rwrap", "1")
        Else
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\rwrap", "0")
        End If
        End
    End Sub

    ''' <summary>
    ''' Returns keyboard focus to the editor of the current mode; handlers call it last so a toolbar
    ''' click does not leave focus on a button.
    ''' </summary>
    Public Sub ToFocus()
        If Not Rich Then TXT.Focus() Else RtfBox.Focus()
    End Sub

    Private Sub HideFonts(ByVal sender As Object, ByVal e As System.EventArgs) Handles RtfBox.Click
        ' Rich becomes true only when the clicked control's Name is exactly RTF. Both font
        ' drop-downs are closed and Dstatus is cleared as on any click into the editor.
        If sender.name = "RTF" Then Rich = True Else Rich = False
        FontFamilyList.Visible = False
        FontSizeList.Visible = False
        Dstatus = False
        ToFocus()
    End Sub

    Private Sub Buttons_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultStyleButton.MouseEnter, _
            BoldButton.MouseEnter, ItalicButton.MouseEnter, UnderlineButton.MouseEnter, StrikeoutButton.MouseEnter, _
            AlignLeftButton.MouseEnter, AlignCenterButton.MouseEnter, AlignRightButton.MouseEnter, ForeColorButton.MouseEnter, _
            BackColorButton.MouseEnter, InsertTimeButton.MouseEnter, InsertDateButton.MouseEnter, SelectAllButton.MouseEnter, _
            TriedAzButton.MouseEnter, TriedZaButton.MouseEnter, ToUpperButton.MouseEnter, ToLowerButton.MouseEnter, _
            InvertCaseButton.MouseEnter, LineNumbersButton.MouseEnter, WrapButton.MouseEnter, ToRtfButton.MouseEnter, _
            ToTxtButton.MouseEnter, TxtRtfSwapButton.MouseEnter, HomeButton.MouseEnter, EndButton.MouseEnter, _
            DiacriticsButton.MouseEnter
        ' Each toolbar button's Name must be one letter followed by a number, and that number
        ' indexes ButtonTips. For example, a button named B7 shows ButtonTips(7). If the rest of
        ' the Name is not numeric, CInt throws.
        Dim cislo As String = Mid(sender.name, 2)
        TipLabel.Text = ButtonTips(CInt(cislo))
    End Sub

    Private Sub Buttons_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultStyleButton.MouseLeave, _
            BoldButton.MouseLeave, ItalicButton.MouseLeave, UnderlineButton.MouseLeave, StrikeoutButton.MouseLeave, _
            AlignLeftButton.MouseLeave, AlignCenterButton.MouseLeave, AlignRightButton.MouseLeave, ForeColorButton.MouseLeave, _
            BackColorButton.MouseLeave, InsertTimeButton.MouseLeave, InsertDateButton.MouseLeave, SelectAllButton.MouseLeave, _
            TriedAzButton.MouseLeave, TriedZaButton.MouseLeave, ToUpperButton.MouseLeave, ToLowerButton.MouseLeave, _
            InvertCaseButton.MouseLeave, LineNumbersButton.MouseLeave, WrapButton.MouseLeave, ToRtfButton.MouseLeave, _
            ToTxtButton.MouseLeave, TxtRtfSwapButton.MouseLeave, HomeButton.MouseLeave, EndButton.MouseLeave, _
            DiacriticsButton.MouseLeave
        TipLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every CursorTimer tick to mirror the rich selection in the toolbar. It does nothing
    ''' in plain mode or while a font drop-down is open, so a list the user is browsing is not
    ''' overwritten.
    ''' </summary>
    Public Sub AktivaciaRTF(ByVal sender As Object, ByVal e As System.EventArgs) Handles CursorTimer.Tick
        If Not Rich Then Exit Sub
        If FontFamilyList.Visible Then Exit Sub
        If FontSizeList.Visible Then Exit Sub
        ' SelectionFont is Nothing when the selection mixes fonts; the error then skips the family
        ' and size fields and continues with colors and alignment.
        On Error GoTo iny
        FontFamilyBox.Text = RtfBox.SelectionFont.Name
        Velkost.Text = RtfBox.SelectionFont.Size
iny:        ForeColorSample.BackColor = RtfBox.SelectionColor
        BackColorSample.BackColor = RtfBox.SelectionBackColor
        ' Each alignment button shows a border only when its value matches SelectionAlignment.
        If RtfBox.SelectionAlignment = HorizontalAlignment.Left Then AlignLeftButton.BorderStyle = BorderStyle.FixedSingle Else AlignLeftButton.BorderStyle = BorderStyle.None
        If RtfBox.SelectionAlignment = HorizontalAlignment.Center Then AlignCenterButton.BorderStyle = BorderStyle.FixedSingle Else AlignCenterButton.BorderStyle = BorderStyle.None
        If RtfBox.SelectionAlignment = HorizontalAlignment.Right Then AlignRightButton.BorderStyle = BorderStyle.FixedSingle Else AlignRightButton.BorderStyle = BorderStyle.None
        BIUTstatus()
    End Sub

    Private Sub FarbaPisma(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeColorButton.Click
        ' Cancel changes nothing. An undo snapshot is taken in plain mode or when rich text is selected.
        If Farba.ShowDialog() <> DialogResult.OK Then Exit Sub
        If (RtfBox.SelectedText <> "") Or Rich = False Then ToUndo()
        RtfBox.SelectionColor = Farba.Color
        ForeColorSample.BackColor = Farba.Color
        ToRedo()
    End Sub

    Private Sub FarbaPozadia(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackColorButton.Click
        If Farba.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Same undo rule as FarbaPisma. The color is written to RtfBox's selection in both modes,
        ' and the sample swatch shows it.
        If (RtfBox.SelectedText <> "") Or (Rich = False) Then ToUndo()
        RtfBox.SelectionBackColor = Farba.Color
        BackColorSample.BackColor = Farba.Color
        ToRedo()
    End Sub

    ''' <summary>
    ''' Reads the style bits of the rich selection back into the four toolbar buttons and into the
    ''' RichIs* flags that BIUT combines. All four are cleared first, so if SelectionFont is Nothing
    ''' the jump to end1 leaves them all off.
    ''' </summary>
    Public Sub BIUTstatus()
        BoldButton.BorderStyle = BorderStyle.None
        RichIsBold = False
        ItalicButton.BorderStyle = BorderStyle.None
        RichIsItalic = False
        UnderlineButton.BorderStyle = BorderStyle.None
        RichIsUnderline = False
        StrikeoutButton.BorderStyle = BorderStyle.None
        RichIsStrikethrough = False
        On Error GoTo end1
        Dim STL As Int32 : STL = CInt(RtfBox.SelectionFont.Style)
        ' Peels flags off from the highest value down: Strikeout 8, Underline 4, Italic 2, Bold 1.
        ' For Bold plus Underline, STL is 5. It is not at least 8; it is at least 4, so Underline
        ' is set and 1 remains; it is not at least 2; it is at least 1, so Bold is set.
        If STL >= FontStyle.Strikeout Then StrikeoutButton.BorderStyle = BorderStyle.FixedSingle : RichIsStrikethrough = True : STL -= FontStyle.Strikeout
        If STL >= FontStyle.Underline Then UnderlineButton.BorderStyle = BorderStyle.FixedSingle : RichIsUnderline = True : STL -= FontStyle.Underline
        If STL >= FontStyle.Italic Then ItalicButton.BorderStyle = BorderStyle.FixedSingle : RichIsItalic = True : STL -= FontStyle.Italic
        If STL >= FontStyle.Bold Then BoldButton.BorderStyle = BorderStyle.FixedSingle : RichIsBold = True
end1:
    End Sub

    ''' <summary>
    ''' Asks whether to go on with a command that can alter formatting, in Czech or Slovak depending
    ''' on CzechMessages, and leaves the answer in NoValue.
    ''' </summary>
    Private Sub Formatovanie()
        Dim warning As String
        NoValue = 0
        If Not Nstatus Then Exit Sub
        If CzechMessages Then
            warning = "Pozor, funkce ovlivní formátování!" & Chr(13) & Chr(10) & "Chcete ji skutečně použít?"
        Else
            warning = "Pozor, funkcia ovplyvní formátovanie!" & Chr(13) & Chr(10) & "Chcete ju skutočne použiť?"
        End If
        ' Callers compare NoValue with MsgBoxResult.No. The question is only asked while Nstatus
        ' is set; otherwise NoValue stays 0.
        NoValue = MsgBox(warning, vbYesNo + vbCritical + vbQuestion, Nothing)
    End Sub

#End Region
#Region "Udalosti B0"
    ''' <summary>
    ''' Restores the family and size saved in the registry with Regular style, and clears the four
    ''' style button borders.
    ''' </summary>
    Private Sub DefaultSada(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultStyleButton.Click
        ToUndo()
        Dim b As Short
        Reg_work()
        FontFamilyBox.Text = WSHShell.regread("HKCU\Software\JalmeVex\MousePad\fnt")
        Velkost.Text = WSHShell.regread("HKCU\Software\JalmeVex\MousePad\siz")
        ' Int drops any fractional part of the saved size before it is stored in the Short b.
        b = Int(Velkost.Text)

        BoldButton.BorderStyle = BorderStyle.None
        ItalicButton.BorderStyle = BorderStyle.None
        UnderlineButton.BorderStyle = BorderStyle.None
        StrikeoutButton.BorderStyle = BorderStyle.None
        ' Plain mode changes the whole box font, while rich mode changes only the selection.
        If Not Rich Then TXT.Font = New Font(FontFamilyBox.Text, b, FontStyle.Regular)
        If Rich Then RtfBox.SelectionFont = New Font(FontFamilyBox.Text, b, FontStyle.Regular)
        ToRedo()
        ToFocus()
    End Sub

    ''' <summary>
    ''' Applies the family in FontFamilyBox and the size in Velkost, which falls back to "12" when
    ''' empty.
    ''' </summary>
    Public Sub ZmenaSady()
        Dim b As Short, velky As Object
        ' Plain mode always snapshots; rich mode snapshots only when text is selected.
        If Not (RtfBox.SelectedText = "") Or Not Rich Then ToUndo()
        velky = Velkost.Text
        ' If the size is not a number, every CType below throws, so all three attempts fail and
        ' the font stays as it was.
        If velky = "" Then velky = "12"
        b = 0

        If Not Rich Then
            ' Fallback chain. If the family cannot be built as Regular, the handler sets b to 1
            ' and Resume Next continues at the test below, which falls through to try Bold. A Bold
            ' failure sets b to 2 and tries Italic. An Italic failure jumps to zle and ends the
            ' method without ToRedo. For a family that offers only Bold, the result is the Bold
            ' font and b stays 1.
            On Error GoTo iny
            TXT.Font = New Font(FontFamilyBox.Text, CType(velky, Single), FontStyle.Regular)
            If b <> 1 Then ToRedo() : Exit Sub
            On Error GoTo chyba
            TXT.Font = New Font(FontFamilyBox.Text, CType(velky, Single), FontStyle.Bold)
            If b <> 2 Then ToRedo() : Exit Sub
            On Error GoTo zle
            TXT.Font = New Font(FontFamilyBox.Text, CType(velky, Single), FontStyle.Italic)
        Else
            ' Same fallback chain, applied to the rich selection instead of the whole plain box.
            On Error GoTo iny
            RtfBox.SelectionFont = New Font(FontFamilyBox.Text, CType(velky, Single), FontStyle.Regular)
            If b <> 1 Then ToRedo() : Exit Sub
            On Error GoTo chyba
            RtfBox.SelectionFont = New Font(FontFamilyBox.Text, CType(velky, Single), FontStyle.Bold)
            If b <> 2 Then ToRedo() : Exit Sub
            On Error GoTo zle
            RtfBox.SelectionFont = New Font(FontFamilyBox.Text, CType(velky, Single), FontStyle.Italic)
        End If
        ToRedo()
        Exit Sub
iny:
        b = 1
        Resume Next
chyba:
        b = 2
        Resume Next
zle:
    End Sub

    Private Sub FormResize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Both toolbar strips are stretched to the form width on every resize.
        Lista1.Width = Me.Width
        Lista2.Width = Me.Width
        ToFocus()
    End Sub
#End Region
#Region "Udalosti B1"
    ''' <summary>
    ''' Plain and rich modes keep separate style flags, so toggling Bold in one tab does not change
    ''' the other; BIUT then builds and applies the combined style.
    ''' </summary>
    Private Sub Bold(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoldButton.Click
        If Not Rich Then
            IsBold = Not IsBold
            If IsBold Then BoldButton.BorderStyle = BorderStyle.FixedSingle Else BoldButton.BorderStyle = BorderStyle.None
        Else
            RichIsBold = Not RichIsBold
            If RichIsBold Then BoldButton.BorderStyle = BorderStyle.FixedSingle Else BoldButton.BorderStyle = BorderStyle.None
        End If
        BIUT()
    End Sub

    Private Sub Italic(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItalicButton.Click
        If Not Rich Then
            IsItalic = Not IsItalic
            If IsItalic Then ItalicButton.BorderStyle = BorderStyle.FixedSingle Else ItalicButton.BorderStyle = BorderStyle.None
        Else
            RichIsItalic = Not RichIsItalic
            If RichIsItalic Then ItalicButton.BorderStyle = BorderStyle.FixedSingle Else ItalicButton.BorderStyle = BorderStyle.None
        End If
        BIUT()
    End Sub

    Private Sub Underline(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnderlineButton.Click
        If Not Rich Then
            IsUnderline = Not IsUnderline
            If IsUnderline Then UnderlineButton.BorderStyle = BorderStyle.FixedSingle Else UnderlineButton.BorderStyle = BorderStyle.None
        Else
            RichIsUnderline = Not RichIsUnderline
            If RichIsUnderline Then UnderlineButton.BorderStyle = BorderStyle.FixedSingle Else UnderlineButton.BorderStyle = BorderStyle.None
        End If
        BIUT()
    End Sub

    Private Sub Strikeout(ByVal sender As Object, ByVal e As System.EventArgs) Handles StrikeoutButton.Click
        If Not Rich Then
            IsStrikethrough = Not IsStrikethrough
            If IsStrikethrough Then StrikeoutButton.BorderStyle = BorderStyle.FixedSingle Else StrikeoutButton.BorderStyle = BorderStyle.None
        Else
            RichIsStrikethrough = Not RichIsStrikethrough
            If RichIsStrikethrough Then StrikeoutButton.BorderStyle = BorderStyle.FixedSingle Else StrikeoutButton.BorderStyle = BorderStyle.None
        End If
        BIUT()
    End Sub

    Public Sub BIUT()
        ' FW sums the FontStyle values of the set flags. With Bold and Italic set, it is 1 + 2 =
        ' 3. Each flag is a distinct bit, so adding them is the same as combining them.
        Dim FW As Object : FW = FontStyle.Regular
        If Not Rich Then
            If IsBold Then FW = FW + FontStyle.Bold
            If IsItalic Then FW = FW + FontStyle.Italic
            If IsUnderline Then FW = FW + FontStyle.Underline
            If IsStrikethrough Then FW = FW + FontStyle.Strikeout
            ' Plain mode snapshots unconditionally and rich mode only with a selection, the same
            ' rule as ZmenaSady.
            ToUndo()
            ' If the face lacks the requested style, or SelectionFont is Nothing for a mixed
            ' selection, the jump to end1 skips both the font change and ToRedo.
            On Error GoTo end1
            ' The new font keeps the current family and size and replaces only the style.
            TXT.Font = New Font(TXT.Font, FW)
        Else
            If RichIsBold Then FW = FW + FontStyle.Bold
            If RichIsItalic Then FW = FW + FontStyle.Italic
            If RichIsUnderline Then FW = FW + FontStyle.Underline
            If RichIsStrikethrough Then FW = FW + FontStyle.Strikeout
            If Not RtfBox.SelectedText = "" Then ToUndo()
            On Error GoTo end1
            RtfBox.SelectionFont = New Font(RtfBox.SelectionFont, FW)
        End If
        ToRedo()
end1:
    End Sub
#End Region
#Region "Udalosti B7"
    ''' <summary>
    ''' Owner drawing lets FontFamilyList_DrawItem render each family name in its own face. The list
    ''' is cleared and refilled from the installed families on each call.
    ''' </summary>
    Public Sub ListFontFamilies()
        FontFamilyList.DrawMode = DrawMode.OwnerDrawFixed
        Dim Rodina As FontFamily
        FontFamilyList.Items.Clear()
        For Each Rodina In FontFamily.Families
            FontFamilyList.Items.Add(Rodina.Name)
        Next
    End Sub

    Private Sub FontFamilyList_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles FontFamilyList.DrawItem
        Dim ret As Drawing.Font
        Dim str As Object = FontFamilyList.Items(e.Index)
        ' GetFont always returns a Font owned by this handler, which is why it is disposed below
        ' together with the brush.
        ret = GetFont(str)

        Dim br As New SolidBrush(e.ForeColor)
        e.DrawBackground()
        e.Graphics.DrawString(str, ret, br, e.Bounds.X, e.Bounds.Y)
        br.Dispose()
        ret.Dispose()
    End Sub

    ''' <summary>
    ''' Builds a 12-point sample of the family. It tries Regular, then Bold, then Italic, because
    ''' some families lack a Regular style, using the same Resume Next chain as ZmenaSady.
    ''' </summary>
    Private Function GetFont(ByVal fi As String) As System.Drawing.Font
        Dim errIndex As Int16 = 0, ret As System.Drawing.Font

        On Error GoTo err0

        ret = New System.Drawing.Font(fi, 12, FontStyle.Regular)

        If errIndex <> 1 Then Return ret

        On Error GoTo err1

        ret = New System.Drawing.Font(fi, 12, FontStyle.Bold)

        If errIndex <> 2 Then Return ret

        On Error GoTo err2

        ret = New System.Drawing.Font(fi, 12, FontStyle.Italic)

        Return ret

err0:       errIndex = 1 : Resume Next
err1:       errIndex = 2 : Resume Next
' A clone is returned rather than FontFamilyList.Font itself because the caller disposes the
' result after drawing.
err2:       ret = CType(FontFamilyList.Font.Clone(), Font)

        Return ret

    End Function

    ''' <summary>
    ''' Handles both Click and SelectedIndexChanged. It toggles the family drop-down and always
    ''' closes the size drop-down, so at most one of them is open.
    ''' </summary>
    Private Sub FontFamilyBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontFamilyBox.SelectedIndexChanged, FontFamilyBox.Click
        FontSizeList.Visible = False
        FontFamilyList.Visible = Not (FontFamilyList.Visible)
        ToFocus()
    End Sub

    ''' <summary>
    ''' A choice in the family list is copied into FontFamilyBox and applied at once through
    ''' ZmenaSady.
    ''' </summary>
    Private Sub FontFamilyList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontFamilyList.SelectedIndexChanged
        FontFamilyBox.Text = FontFamilyList.SelectedItem
        ZmenaSady()
        FontFamilyList.Visible = False
        ToFocus()
    End Sub
#End Region
#Region "Udalosti B8"
    ''' <summary>
    ''' A size choice is copied into Velkost and applied through ZmenaVelkosti before the list
    ''' closes.
    ''' </summary>
    Private Sub FontSizeList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontSizeList.SelectedIndexChanged
        Velkost.Text = FontSizeList.SelectedItem
        ZmenaVelkosti()
        FontSizeList.Visible = False
        ToFocus()
    End Sub

    Private Sub Velkost_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Velkost.SelectedIndexChanged, Velkost.Click
        FontFamilyList.Visible = False
        FontSizeList.Visible = Not FontSizeList.Visible
        ToFocus()
    End Sub

    ''' <summary>
    ''' Applies the size in Velkost with the family in FontFamilyBox. The two-argument Font
    ''' constructor uses Regular style, so changing the size also removes bold, italic, underline
    ''' and strikeout from the target. An empty Velkost means 12.
    ''' </summary>
    Private Sub ZmenaVelkosti()
        Dim velky As Object
        velky = Velkost.Text
        If velky = "" Then velky = 12
        If Not Rich Then
            ToUndo()
            ' There is no error handler in this method, so an unknown family or a non-numeric size
            ' raises an exception to the caller.
            TXT.Font = New Font(FontFamilyBox.Text, CType(velky, Single))
        Else
            If Not RtfBox.SelectedText = "" Then ToUndo()
            RtfBox.SelectionFont = New Font(FontFamilyBox.Text, CType(velky, Single))
        End If
        ToRedo()
    End Sub

#End Region
#Region "Udalosti B9"
    ''' <summary>
    ''' Each mode has its own wrap flag, which is saved to the registry when the form closes; the
    ''' button border follows the flag of the current mode.
    ''' </summary>
    Private Sub Wrap(ByVal sender As Object, ByVal e As System.EventArgs) Handles WrapButton.Click
        If Not Rich Then
            IsWrapped = Not IsWrapped
            If IsWrapped Then WrapButton.BorderStyle = BorderStyle.FixedSingle : TXT.WordWrap = True
            If Not IsWrapped Then WrapButton.BorderStyle = BorderStyle.None : TXT.WordWrap = False
        Else
            RichIsWrapped = Not RichIsWrapped
            If RichIsWrapped Then WrapButton.BorderStyle = BorderStyle.FixedSingle : RtfBox.WordWrap = True
            If Not RichIsWrapped Then WrapButton.BorderStyle = BorderStyle.None : RtfBox.WordWrap = False
        End If
        ToFocus()
    End Sub

    Private Sub SelectAll(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllButton.Click
        If Not Rich Then TXT.SelectAll() Else RtfBox.SelectAll()
        ToFocus()
    End Sub

    Private Sub VlozCas(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertTimeButton.Click
        ToUndo()
        ' Format copies the trailing space in the pattern as a literal, so the inserted time is
        ' followed by a space. It replaces any selected text.
        If Not Rich Then TXT.SelectedText = Format(Now, TimeText & " ") : ToFocus() Else RtfBox.SelectedText = Format(Now, TimeText & " ") : ToFocus()
        ToRedo()
    End Sub

    Private Sub VlozDatum(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertDateButton.Click
        Dim Dni As String, DatCas As String
        ToUndo()
        Reg_work()
        Dni = WSHShell.Regread("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\day")
        ' When the registry value day is "1", ", dddd" adds the full weekday name after a comma;
        ' any other value inserts the date alone.
        If Dni = "1" Then DatCas = ", dddd" Else DatCas = ""
        If Not Rich Then TXT.SelectedText = Format(Now, Datum & DatCas & " ") : ToFocus() Else RtfBox.SelectedText = Format(Now, Datum & DatCas & " ") : ToFocus()
        ToRedo()
    End Sub

    Private Sub ToUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToUpperButton.Click
        If Not Rich Then
            ' An empty selection returns before the warning, so nothing is asked or snapshotted.
            If TXT.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            TXT.SelectedText = UCase(TXT.SelectedText)
            TXT.SelectionLength = 0
            ToFocus()
        Else
            If RtfBox.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            RtfBox.SelectedText = UCase(RtfBox.SelectedText)
            RtfBox.SelectionLength = 0
            ToFocus()
        End If
        ToRedo()
    End Sub

    Private Sub ToLow(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToLowerButton.Click
        If Not Rich Then
            If TXT.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            TXT.SelectedText = LCase(TXT.SelectedText)
            TXT.SelectionLength = 0
            ToFocus()
        Else
            If RtfBox.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            RtfBox.SelectedText = LCase(RtfBox.SelectedText)
            RtfBox.SelectionLength = 0
            ToFocus()
        End If
        ToRedo()
    End Sub

    Private Sub ToInvert(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvertCaseButton.Click
        Dim i As Int32, b1 As String, b2 As String, pismeno As String, velke As String
        If Not Rich Then
            If TXT.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            b1 = TXT.SelectedText
            b2 = ""
            For i = 1 To Len(b1)
                pismeno = Mid(b1, i, 1)
                velke = UCase(pismeno)
                ' A character equal to its own upper case, which includes digits and punctuation,
                ' goes through LCase, and LCase leaves non-letters unchanged. Every other
                ' character is upper-cased. So "aB1" becomes "Ab1".
                If pismeno = velke Then pismeno = LCase(pismeno) : b2 = b2 & pismeno Else pismeno = UCase(pismeno) : b2 = b2 & pismeno
            Next i
            TXT.SelectedText = b2
        Else
            If RtfBox.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            b1 = RtfBox.SelectedText
            b2 = ""
            For i = 1 To Len(b1)
                pismeno = Mid(b1, i, 1)
                velke = UCase(pismeno)
                If pismeno = velke Then pismeno = LCase(pismeno) : b2 = b2 & pismeno Else pismeno = UCase(pismeno) : b2 = b2 & pismeno
            Next i
            RtfBox.SelectedText = b2
        End If
        ToFocus()
        ToRedo()
    End Sub

    ''' <summary>
    ''' Prefixes every line with its 1-based number and two spaces and joins the lines with CRLF,
    ''' with no break after the last. Lines "x" and "y" become "1  x", CRLF, "2  y". This acts on
    ''' the whole text, not the selection. In rich mode, assigning Text replaces the formatted
    ''' content with plain text.
    ''' </summary>
    Private Sub LineNumbers(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineNumbersButton.Click
        Dim i As Integer
        Dim SB As New System.Text.StringBuilder
        Formatovanie()
        If NoValue = MsgBoxResult.No Then Exit Sub
        ToUndo()
        If Not Rich Then
            For i = 0 To TXT.Lines.Length - 1
                SB.Append((i + 1).ToString & "  " & TXT.Lines(i))
                If i <> TXT.Lines.Length - 1 Then SB.Append(vbCrLf)
            Next
            TXT.Text = SB.ToString
        Else
            For i = 0 To RtfBox.Lines.Length - 1
                SB.Append((i + 1).ToString & "  " & RtfBox.Lines(i))
                If i <> RtfBox.Lines.Length - 1 Then SB.Append(vbCrLf)
            Next
            RtfBox.Text = SB.ToString
        End If
        ToRedo()
        ToFocus()
    End Sub

    ''' <summary>
    ''' Replaces accented characters in the selection. Each character is searched in rows 0 to
    ''' 37 of unic.Dia, so that list must hold at least 38 items. A match takes the item at the
    ''' same index in unic.OK, a later matching row overrides an earlier one, and unmatched
    ''' characters are copied unchanged.
    ''' </summary>
    Private Sub Diakritika(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiacriticsButton.Click
        Dim b1 As String, i As Int32, pp As String
        Dim ii As Int32, iii As Int32
        Dim OK As String, j As Int32, jj As Int32
        Dim vstup As String, OKp As String, p As Int32, pp2 As String
        If Not Rich Then
            If TXT.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            OK = ""
            pp = ""
            b1 = TXT.SelectedText
            For i = 1 To Len(b1)
                For ii = 0 To 37
                    For iii = 1 To Len(unic.Dia.Items(ii))
                        ' Every character of row ii's Dia string is compared, so one row can list
                        ' several accented forms that all map to the same OK item.
                        If Mid(b1, i, 1) = Mid(unic.Dia.Items(ii), iii, 1) Then OK = unic.OK.Items(ii)
                    Next iii
                Next ii
                If OK = "" Then pp = pp & Mid(b1, i, 1) Else pp = pp & OK
                ' Cleared for each character so that a match does not carry over to the next
                ' character.
                OK = ""
            Next i
            TXT.SelectedText = pp
        Else
            If RtfBox.SelectedText = "" Then Exit Sub
            Formatovanie()
            If NoValue = MsgBoxResult.No Then Exit Sub
            ToUndo()
            OKp = ""
            pp2 = ""
            vstup = RtfBox.SelectedText
            For j = 1 To Len(vstup)
                For jj = 0 To 37
                    For p = 1 To Len(unic.Dia.Items(jj))
                        If Mid(vstup, j, 1) = Mid(unic.Dia.Items(jj), p, 1) Then OKp = unic.OK.Items(jj)
                    Next p
                Next jj
                If OKp = "" Then pp2 = pp2 & Mid(vstup, j, 1) Else pp2 = pp2 & OKp
                OKp = ""
            Next j
            RtfBox.SelectedText = pp2
        End If
        ToRedo()
    End Sub

    ''' <summary>
    ''' Home and End share this handler. The button named B24 moves the caret to the start, and any
    ''' other sender moves it to the end, at a position equal to the text length. ScrollToCaret then
    ''' brings the caret into view.
    ''' </summary>
    Private Sub CtrlHomeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles HomeButton.Click, EndButton.Click
        If Not Rich Then
            If sender.name = "B24" Then TXT.SelectionStart = 0 Else TXT.SelectionStart = Len(TXT.Text)
            TXT.ScrollToCaret()
        Else
            If sender.name = "B24" Then RtfBox.SelectionStart = 0 Else RtfBox.SelectionStart = Len(RtfBox.Text)
            RtfBox.ScrollToCaret()
        End If
        ToFocus()
    End Sub
#End Region
#Region "Udalosti B10"
    ''' <summary>
    ''' Copies every line into the Triedene list and rewrites the editor from that list in its item
    ''' order. The list is then cleared so the next call starts empty. Any ordering comes from
    ''' Triedene itself.
    ''' </summary>
    Private Sub TriedAZ(ByVal sender As Object, ByVal e As System.EventArgs) Handles TriedAzButton.Click
        Dim i As Integer
        Formatovanie()
        If NoValue = MsgBoxResult.No Then Exit Sub
        ToUndo()
        If Not Rich Then
            For i = 0 To TXT.Lines.Length - 1
                Triedene.Items.Add(TXT.Lines(i))
            Next i
            TXT.Text = ""
            For i = 0 To Triedene.Items.Count - 1
                TXT.Text = TXT.Text & Triedene.Items.Item(i)
                ' CRLF goes between items but not after the last, so no empty line is added at the
                ' end.
                If i <> Triedene.Items.Count - 1 Then TXT.Text = TXT.Text & vbCrLf
            Next i
        Else
            For i = 0 To RtfBox.Lines.Length - 1
                Triedene.Items.Add(RtfBox.Lines(i))
            Next i
            RtfBox.Text = ""
            For i = 0 To Triedene.Items.Count - 1
                RtfBox.Text = RtfBox.Text & Triedene.Items.Item(i)
                If i <> Triedene.Items.Count - 1 Then RtfBox.Text = RtfBox.Text & vbCrLf
            Next i
        End If
        Triedene.Items.Clear()
        ToRedo()
        ToFocus()
    End Sub

    Private Sub TriedZA(ByVal sender As Object, ByVal e As System.EventArgs) Handles TriedZaButton.Click
        Dim i As Integer
        Formatovanie()
        If NoValue = MsgBoxResult.No Then Exit Sub
        ToUndo()
        If Not Rich Then
            For i = 0 To TXT.Lines.Length - 1
                Triedene.Items.Add(TXT.Lines(i))
            Next i
            TXT.Text = ""
            ' Reads the same items from last to first, giving the reverse of TriedAZ's order; the
            ' separator is skipped after item 0, which is written last.
            For i = Triedene.Items.Count - 1 To 0 Step -1
                TXT.Text = TXT.Text & Triedene.Items.Item(i)
                If i <> 0 Then TXT.Text = TXT.Text & vbCrLf
            Next i
        Else
            For i = 0 To RtfBox.Lines.Length - 1
                Triedene.Items.Add(RtfBox.Lines(i))
            Next i
            RtfBox.Text = ""
            For i = Triedene.Items.Count - 1 To 0 Step -1
                RtfBox.Text = RtfBox.Text & Triedene.Items.Item(i)
                If i <> 0 Then RtfBox.Text = RtfBox.Text & vbCrLf
            Next i
        End If
        Triedene.Items.Clear()
        ToRedo()
        ToFocus()
    End Sub
#End Region
#Region "Udalosti F1"
    ''' <summary>
    ''' Tab 0 is the plain editor and any other tab is the rich one. The window title switches to
    ''' that mode's file name, and the wrap button follows that mode's flag.
    ''' </summary>
    Private Sub Vyber_RTF_TXT(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabC.SelectedIndexChanged
        If TabC.SelectedIndex = 0 Then
            Rich = False
            Dstatus = False
            Text = TXTfileName
            AlignLeftButton.BorderStyle = BorderStyle.None
            AlignCenterButton.BorderStyle = BorderStyle.None
            AlignRightButton.BorderStyle = BorderStyle.None
            ForeColorSample.BackColor = Color.Black
            BackColorSample.BackColor = Color.White
            If TXT.Text = "" Then Prva = True
            If IsWrapped Then
                WrapButton.BorderStyle = BorderStyle.FixedSingle
                TXT.WordWrap = True
            Else
                WrapButton.BorderStyle = BorderStyle.None
                TXT.WordWrap = False
                ' Only in this unwrapped branch is the plain font in oldSada and oldSize reapplied
                ' and the Is* style flags redrawn and applied through BIUT.
                FontFamilyBox.Text = oldSada
                Velkost.Text = oldSize
                ZmenaSady()
                If IsBold Then BoldButton.BorderStyle = BorderStyle.FixedSingle Else BoldButton.BorderStyle = BorderStyle.None
                If IsItalic Then ItalicButton.BorderStyle = BorderStyle.FixedSingle Else ItalicButton.BorderStyle = BorderStyle.None
                If IsUnderline Then UnderlineButton.BorderStyle = BorderStyle.FixedSingle Else UnderlineButton.BorderStyle = BorderStyle.None
                If IsStrikethrough Then StrikeoutButton.BorderStyle = BorderStyle.FixedSingle Else StrikeoutButton.BorderStyle = BorderStyle.None
                BIUT()
            End If
        Else
            Rich = True
            Dstatus = False
            Text = RTFfileName
            ' Leaving for the rich tab saves the current plain-mode family and size so they can be
            ' restored on return.
            oldSada = FontFamilyBox.Text
            oldSize = Velkost.Text
            If RichIsWrapped Then
                WrapButton.BorderStyle = BorderStyle.FixedSingle
                RtfBox.WordWrap = True
            Else
                WrapButton.BorderStyle = BorderStyle.None
                RtfBox.WordWrap = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies only the text plus the family and size. Styles of the plain font are not carried
    ''' over, and the rich content is replaced without an undo snapshot.
    ''' </summary>
    Private Sub toRTF(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToRtfButton.Click
        RtfBox.Text = TXT.Text
        RtfBox.Font = New Font(TXT.Font.Name, TXT.Font.Size)
        ToFocus()
    End Sub

    Private Sub toTXT(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToTxtButton.Click
        ' Line-by-line copy from rich to plain; formatting is lost because Lines holds plain
        ' strings.
        TXT.Lines = RtfBox.Lines
        ToFocus()
    End Sub

    ''' <summary>
    ''' Swaps the two editors' texts using TxtTemp as the temporary holder. RtfBox first takes TXT's
    ''' family and size, so the text moved into it keeps the plain font.
    ''' </summary>
    Private Sub TXTRTF(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRtfSwapButton.Click
        RtfBox.Font = New Font(TXT.Font.Name, TXT.Font.Size)
        TxtTemp.Text = TXT.Text
        TXT.Text = RtfBox.Text
        RtfBox.Text = TxtTemp.Text
        ToFocus()
    End Sub

    ''' <summary>
    ''' Alignment applies only to the rich editor and needs a non-empty selection; the chosen button
    ''' alone gets a border.
    ''' </summary>
    Private Sub AlignLeft(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlignLeftButton.Click
        If Rich = False Then Exit Sub
        If RtfBox.SelectedText = "" Then Exit Sub
        ToUndo()
        RtfBox.SelectionAlignment = HorizontalAlignment.Left

        AlignLeftButton.BorderStyle = BorderStyle.FixedSingle
        AlignCenterButton.BorderStyle = BorderStyle.None
        AlignRightButton.BorderStyle = BorderStyle.None
        ToRedo()
    End Sub

    Private Sub AlignCenter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlignCenterButton.Click
        If Rich = False Then Exit Sub
        If RtfBox.SelectedText = "" Then Exit Sub
        ToUndo()
        RtfBox.SelectionAlignment = HorizontalAlignment.Center

        AlignCenterButton.BorderStyle = BorderStyle.FixedSingle
        AlignLeftButton.BorderStyle = BorderStyle.None
        AlignRightButton.BorderStyle = BorderStyle.None
        ToRedo()
    End Sub

    Private Sub AlignRight(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlignRightButton.Click
        If Rich = False Then Exit Sub
        If RtfBox.SelectedText = "" Then Exit Sub
        ToUndo()
        RtfBox.SelectionAlignment = HorizontalAlignment.Right

        AlignRightButton.BorderStyle = BorderStyle.FixedSingle
        AlignCenterButton.BorderStyle = BorderStyle.None
        AlignLeftButton.BorderStyle = BorderStyle.None
        ToRedo()
    End Sub

    ''' <summary>
    ''' Each mode has an undo array with slots 0 to 10: the plain one stores Text and the rich one
    ''' stores Rtf markup. Slot 0 first takes the last snapshot from slot 1. Slots 1 to 9 then move
    ''' down to 2 to 10, which drops the oldest entry in slot 10, and slot 1 receives the current
    ''' content. After edits A, B and C, slot 1 holds the state before C, slot 2 the state before B,
    ''' and slot 3 the state before A.
    ''' </summary>
    Public Sub ToUndo()
        Dim i As Int32
        If Not Rich Then
            TextUndoStack(0) = TextUndoStack(1)
            For i = 10 To 2 Step -1
                TextUndoStack(i) = TextUndoStack(i - 1)
            Next i
            TextUndoStack(1) = TXT.Text
        Else
            If Rich Then
                RichUndoStack(0) = RichUndoStack(1)
                For i = 10 To 2 Step -1
                    RichUndoStack(i) = RichUndoStack(i - 1)
                Next i
                RichUndoStack(1) = RtfBox.Rtf
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the content after an edit in slot 0, overwriting the copy ToUndo put there. It must
    ''' follow the change, and paths that skip ToUndo still refresh slot 0 here.
    ''' </summary>
    Public Sub ToRedo()
        If Not Rich Then
            TextUndoStack(0) = TXT.Text
        Else
            If Rich Then
                RichUndoStack(0) = RtfBox.Rtf
            End If
        End If
    End Sub
#End Region
#Region "Udalosti TXT"
    Private Sub TXT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT.TextChanged
        ' Any change, including ones made by code such as the case commands and line sorting,
        ' marks the plain text as modified.
        modT = True
    End Sub
#End Region
#Region "Udalosti RTF"
    Private Sub RTF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RtfBox.TextChanged
        modR = True
    End Sub
#End Region
#Region "Send mail"
    ''' <summary>
    ''' Requires both a recipient and a subject. It escapes each of them, and the body from the
    ''' current editor, with Uri.EscapeDataString into a mailto URI. The result runs through Shell
    ''' as a command line starting with send. The mail panel is hidden and Mstatus cleared only
    ''' after the length check passes.
    ''' </summary>
    Private Sub OdoslatMail(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendButton.Click
        Dim msg As String, NTxt As String
        ' The Slovak text is the default and is replaced when CzechMessages is set.
        Dim warning As String = "Nevyplnili ste pole adresy alebo predmetu!"
        If CzechMessages Then
            warning = "Nevyplnili ste pole adresy nebo předmětu!"
        End If
        If ToBox.Text = "" Or SubjectBox.Text = "" Then
            MsgBox(warning, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        msg = "mailto:" & Uri.EscapeDataString(ToBox.Text) & "?subject=" & Uri.EscapeDataString(SubjectBox.Text) & "&body="
        If Not Rich Then msg = msg & Uri.EscapeDataString(TXT.Text) Else msg = msg & Uri.EscapeDataString(RtfBox.Text)
        NTxt = "send " & msg
        ' A command line holds at most 32767 characters, so a longer message is not handed on and
        ' the fields stay.
        If Len(NTxt) > 32767 Then
            If CzechMessages Then warning = "Text je příliš dlouhý na odeslání!" Else warning = "Text je príliš dlhý na odoslanie!"
            MsgBox(warning, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Mstatus = False
        ToLabel.Visible = False
        SubjectLabel.Visible = False
        ToBox.Visible = False
        SubjectBox.Visible = False
        SendButton.Visible = False
        BackgroundPicture.Visible = False
        Shell(NTxt)
    End Sub

    Private Sub AktivneOkienko(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToBox.Click, SubjectBox.Click
        ' Clicking either box stores its Tag in MPole, recording which field is active.
        MPole = sender.tag
    End Sub
#End Region
End Class
