''' <summary>
''' Edits the program's preferences, which are stored as string values under one HKCU registry key
''' through WSHShell, and turns them into shared globals. Each change handler writes one value, and
''' most then call RegRead. RegRead reloads every value into the controls, recomputes the globals
''' (Datum, TimeText, Rich, TABULATOR, Nstatus, CzechMessages) and ends with Priklad, which shows a
''' live preview. Texty switches the captions between Czech and Slovak and records the choice. The
''' form loads the values on Load and on a tab click, and reloads them once more when it closes.
''' </summary>
Public Class SettingsForm

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reloading after the form closes leaves the shared globals matching whatever the handlers
    ''' last wrote to the registry.
    ''' </summary>
    Private Sub SettingsForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Call RegRead()
    End Sub

    ''' <summary>
    ''' Relabels this form's controls in the language chosen by Cesky and stores the choice as lng:
    ''' "1" for Czech and "0" for Slovak, the encoding RegRead tests. The helper calls retarget the
    ''' rest of the program's text and menus; only the captions here are set directly.
    ''' </summary>
    Sub Texty()
        Call Reg_work()
        If (Cesky = True) Then
            Call CZtexty()
            Call LoadSlovakFileMenu()
            Call SKtipy()
            Me.Tab1.Text = "Jazykové nastavení"
            Me.Tab2.Text = "Nastavení programu"
            Me.Tab3.Text = "O programu"
            Me.SlovakRadio.Text = "Slovenština"
            Me.KeyboardLayoutGroup.Text = "Rozložení klávesnice"
            Me.DateFormatGroup.Text = "Formát data a času"
            Me.DAY.Text = "Zobrazit den"
            Me.OpenOnStartGroup.Text = "Při startu otevřít soubor"
            Me.DefaultFontGroup.Text = "Výchozí písmo"
            Me.TabSpacesLabel.Text = "Počet mezer tabulátoru"
            Me.RtfWarningCheck.Text = "Upozorňovat na formátování RTF"
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\lng", "1")
        Else
            Call SKtexty()
            Call LoadCzechFileMenu()
            Call CZtipy()
            Me.Tab1.Text = "Jazykové nastavenia"
            Me.Tab2.Text = "Nastavenia programu"
            Me.Tab3.Text = "O programe"
            Me.SlovakRadio.Text = "Slovenčina"
            Me.KeyboardLayoutGroup.Text = "Rozloženie klávesnice"
            Me.DateFormatGroup.Text = "Formát dátumu a času"
            Me.DAY.Text = "Zobraziť deň"
            Me.OpenOnStartGroup.Text = "Pri štarte otvárať súbor"
            Me.DefaultFontGroup.Text = "Východzie písmo"
            Me.TabSpacesLabel.Text = "Počet medzier tabulátora"
            Me.RtfWarningCheck.Text = "Upozorňovať na formátovanie RTF"
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\lng", "0")
        End If
    End Sub

    ''' <summary>
    ''' Cesky must be set before Texty runs, because Texty reads it to pick both the captions and
    ''' the lng value.
    ''' </summary>
    Private Sub CzechRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CzechRadio.CheckedChanged
        Cesky = True
        Call Texty()
    End Sub

    Private Sub SlovakRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlovakRadio.CheckedChanged
        Cesky = False
        Call Texty()
    End Sub

    ''' <summary>
    ''' Stores "0" for QWERTZ, and the QWERTY handler stores "1". Nothing is reloaded afterwards,
    ''' unlike the format handlers.
    ''' </summary>
    Private Sub QwertzRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QwertzRadio.CheckedChanged
        Call Reg_work()
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\key", "0")
    End Sub

    Private Sub QwertyRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QwertyRadio.CheckedChanged
        Call Reg_work()
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\key", "1")
    End Sub

    ''' <summary>
    ''' Each of the three date boxes rewrites the whole dat value as first-second/third, so "-" and
    ''' "/" are the delimiters RegRead splits on. For example, "dd", "MM" and "RRRR" give
    ''' "dd-MM/RRRR". RegRead then rebuilds Datum and the preview.
    ''' </summary>
    Private Sub DayFormatBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DayFormatBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.DayFormatBox.Text & "-" & Me.MonthFormatBox.Text & "/" & Me.YearFormatBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\dat", sReg)
        Call RegRead()
    End Sub

    Private Sub MonthFormatBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthFormatBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.DayFormatBox.Text & "-" & Me.MonthFormatBox.Text & "/" & Me.YearFormatBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\dat", sReg)
        Call RegRead()
    End Sub

    Private Sub YearFormatBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearFormatBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.DayFormatBox.Text & "-" & Me.MonthFormatBox.Text & "/" & Me.YearFormatBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\dat", sReg)
        Call RegRead()
    End Sub

    ''' <summary>
    ''' RegRead uses this value as the separator between date parts, not as a number separator.
    ''' </summary>
    Private Sub DecimalSeparatorBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DecimalSeparatorBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.DecimalSeparatorBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\dsep", sReg)
        Call RegRead()
    End Sub

    ''' <summary>
    ''' tim1, tim2 and tim3 are stored separately, and RegRead drops any empty one when it joins
    ''' them.
    ''' </summary>
    Private Sub HourFormatBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HourFormatBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.HourFormatBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\tim1", sReg)
        Call RegRead()
    End Sub

    Private Sub MinuteFormatBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinuteFormatBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.MinuteFormatBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\tim2", sReg)
        Call RegRead()
    End Sub

    Private Sub SecondFormatBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondFormatBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.SecondFormatBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\tim3", sReg)
        Call RegRead()
    End Sub

    Private Sub TimeSeparatorBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeSeparatorBox.SelectedIndexChanged
        Call Reg_work()
        Dim sReg As String = Me.TimeSeparatorBox.Text
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\tsep", sReg)
        Call RegRead()
    End Sub

    ''' <summary>
    ''' Stores "1" or "0". RegRead treats anything other than 0 as checked, and Priklad adds the
    ''' weekday only when the box is checked.
    ''' </summary>
    Private Sub DAY_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DAY.CheckedChanged
        Call Reg_work()
        If (Me.DAY.Checked = True) Then
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\day", "1")
        Else
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\day", "0")
        End If
        Call RegRead()
    End Sub

    ''' <summary>
    ''' fil is "0" for plain text and "1" for RTF; RegRead maps it onto Rich.
    ''' </summary>
    Private Sub TxtRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRadio.CheckedChanged
        Call Reg_work()
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\fil", "0")
    End Sub

    Private Sub RtfRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RtfRadio.CheckedChanged
        Call Reg_work()
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\fil", "1")
    End Sub

    ''' <summary>
    ''' The numeric value is written directly, and RegRead reads it back into both TabSpacesBox and
    ''' TABULATOR.
    ''' </summary>
    Private Sub TabSpacesBox_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabSpacesBox.ValueChanged
        Call Reg_work()
        WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\tab", Me.TabSpacesBox.Value)
        Call RegRead()
    End Sub

    ''' <summary>
    ''' Also handles TabC.Click, so clicking the tab control reloads every control from the
    ''' registry. Because each handler writes immediately, this only resyncs the controls.
    ''' </summary>
    Private Sub SettingsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, TabC.Click
        Call RegRead()
        ' The credits text is fixed here and Texty does not relocalise it.
        Me.Label5.Text = "Kód: Adam Horák" & vbCrLf & _
        "Grafické prevedenie:" & vbCrLf & _
        "Adam Horák, Pavol Beneš" & vbCrLf & _
        "Korektúra češtiny:" & vbCrLf & _
        "Pavol Beneš" & vbCrLf & _
        "Dodatočný kód:" & vbCrLf & _
        "Richard Dvořák" & vbCrLf & _
        "Filip Sedlák" & vbCrLf & _
        "Testovali:" & vbCrLf & _
        "Lukáš Mráz, Pavol Beneš" & vbCrLf & _
        "Pomoc: Lukáš Mráz" & vbCrLf & _
        "a mnohých ďalších"

    End Sub

    ''' <summary>
    ''' Reads every setting, pushes it into the controls and the globals, builds Datum and TimeText,
    ''' then refreshes the preview. Setting Checked on a radio button raises its CheckedChanged
    ''' handler, which writes back the value just read.
    ''' </summary>
    Sub RegRead()
        Dim sReg, sBild, sLng, sP, sD, sM, sR, sPart As String
        Dim i, iPos As Short
        Call Reg_work()
        ' build is only displayed; nothing in this form writes it.
        sBild = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\build")
        Me.BUILD.Text = "Build " & sBild
        sLng = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\lng")
        ' VB converts the string for the numeric comparison. "0" selects Slovak and any other
        ' value selects Czech, matching the encoding in Texty.
        If sLng = 0 Then
            Me.SlovakRadio.Checked = True
            Call SKtexty()
            Call CZtipy()
            Call LoadCzechFileMenu()
            CzechMessages = False
        Else
            Me.CzechRadio.Checked = True
            Call CZtexty()
            Call SKtipy()
            Call LoadSlovakFileMenu()
            CzechMessages = True
        End If
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\key")
        If sReg = 0 Then
            Me.QwertzRadio.Checked = True
        Else
            Me.QwertyRadio.Checked = True
        End If
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\fil")
        If sReg = 0 Then
            Me.TxtRadio.Checked = True
            Rich = False
        Else
            Me.RtfRadio.Checked = True
            Rich = True
        End If
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tab")
        Me.TabSpacesBox.Value = sReg
        TABULATOR = sReg
        sReg = WSHShell.Regread("HKCU\Software\JalmeVex\MousePad\ntf")
        If sReg = 1 Then
            Nstatus = True
            Me.RtfWarningCheck.Checked = True
        Else
            Nstatus = False
            Me.RtfWarningCheck.Checked = False
        End If
        sReg = WSHShell.regread("HKCU\Software\JalmeVex\MousePad\fnt")
        Me.Sada.Text = sReg
        sReg = WSHShell.regread("HKCU\Software\JalmeVex\MousePad\siz")
        Me.FontSizeLabel.Text = sReg

        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\day")
        If sReg = 0 Then
            Me.DAY.Checked = False
        Else
            Me.DAY.Checked = True
        End If
        ' dat holds three tokens as A-B/C. A token that starts with R and is 2 or 4 characters
        ' long becomes yy or yyyy for Format, while its box still shows the R form. Other tokens
        ' pass through unchanged.
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\dat")
        ' After Exit For, i is the position of "-". If there is no "-", the loop ends with i = Len
        ' + 1.
        For i = 1 To Len(sReg)
            If Mid(sReg, i, 1) = "-" Then Exit For
        Next
        sPart = Mid(sReg, 1, i - 1)
        iPos = i
        Me.DayFormatBox.Text = sPart
        If Mid(sPart, 1, 1) = "R" Then
            If Len(sPart) = 2 Then
                sPart = "yy"
            End If
            If Len(sPart) = 4 Then
                sPart = "yyyy"
            End If
        End If
        sD = sPart
        ' The search starts at iPos, the "-" position, so it finds the "/" after it. For
        ' "dd-MM/RRRR", i stops at 6 and the middle token is Mid(sReg, 4, 6-3-1) = "MM". The rest,
        ' from position 7, is "RRRR", which becomes "yyyy".
        For i = iPos To Len(sReg)
            If Mid(sReg, i, 1) = "/" Then Exit For
        Next
        sPart = Mid(sReg, iPos + 1, i - iPos - 1)
        Me.MonthFormatBox.Text = sPart
        If Mid(sPart, 1, 1) = "R" Then
            If Len(sPart) = 2 Then
                sPart = "yy"
            End If
            If Len(sPart) = 4 Then
                sPart = "yyyy"
            End If
        End If
        sM = sPart

        sPart = Mid(sReg, i + 1)
        Me.YearFormatBox.Text = sPart
        If Mid(sPart, 1, 1) = "R" Then
            If Len(sPart) = 2 Then
                sPart = "yy"
            End If
            If Len(sPart) = 4 Then
                sPart = "yyyy"
            End If
        End If
        sR = sPart
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\dsep")
        Me.DecimalSeparatorBox.Text = sReg
        ' The separator is attached to the first token. sReg keeps the separator so it can also go
        ' between the second and third tokens, unless it is replaced by a space below.
        sD = sD & sReg
        sP = ""
        ' When a full month name is used, spaces replace the separator between the second and
        ' third tokens. For example, "dd-MMMM/RRRR" with "." gives "dd. MMMM yyyy". The first token
        ' already carries the separator.
        If sD = "MMMM" & sReg Or sM = "MMMM" Or sR = "MMMM" Then
            sReg = " "
            sP = " "
        End If
        ' Without a full month name, "dd-MM/RRRR" with "." gives "dd." & "" & "MM" & "." & "yyyy"
        ' = "dd.MM.yyyy".
        Datum = sD & sP & sM & sReg & sR

        'Cas
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tim1")
        sD = sReg
        Me.HourFormatBox.Text = sReg
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tim2")
        sM = sReg
        Me.MinuteFormatBox.Text = sReg
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tim3")
        sR = sReg
        Me.SecondFormatBox.Text = sReg
        sReg = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tsep")
        Me.TimeSeparatorBox.Text = sReg
        ' Only the non-empty parts are joined with tsep, so a blank part adds no stray separator.
        ' For example, "HH", "" and "ss" with ":" give "HH:ss".
        TimeText = ""
        If sD <> "" Then
            TimeText = sD
        End If
        If sM <> "" Then
            If TimeText = "" Then
                TimeText = sM
            Else
                TimeText = TimeText & sReg & sM
            End If
        End If
        If sR <> "" Then
            If TimeText = "" Then
                TimeText = sR
            Else
                TimeText = TimeText & sReg & sR
            End If
        End If

        Call Priklad()

    End Sub

    ''' <summary>
    ''' Renders the preview from Datum, the DAY check and TimeText. It also sets DayText to the
    ''' weekday suffix pattern, or to empty when DAY is unchecked.
    ''' </summary>
    Sub Priklad()
        PreviewLabel.Text = Format(Now(), Datum)
        DayText = ""
        If DAY.Checked = True Then
            PreviewLabel.Text = PreviewLabel.Text & Format(Now(), ", dddd")
            DayText = ", dddd"
        End If
        ' The leading space is a literal in the format string and separates the time from the
        ' date.
        PreviewLabel.Text = PreviewLabel.Text & Format(Now(), " " & TimeText)
    End Sub

    ''' <summary>
    ''' Opens the font dialog seeded with the saved font from the Sada and FontSizeLabel texts, and
    ''' writes only on OK. Int truncates a fractional size before siz is stored, so 10.5 becomes 10.
    ''' RegRead is not called here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.FontPreviewLabel.Font = New Font(Sada.Text, FontSizeLabel.Text)
        Me.FontDialog1.Font = Me.FontPreviewLabel.Font
        If Me.FontDialog1.ShowDialog() = DialogResult.OK Then
            Me.Sada.Text = Me.FontDialog1.Font.Name
            Me.FontSizeLabel.Text = Int(FontDialog1.Font.Size)
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\siz", Me.FontSizeLabel.Text)
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\fnt", Me.Sada.Text)
        End If
    End Sub

    ''' <summary>
    ''' Writes ntf and updates Nstatus directly, without RegRead. When RegRead sets this box from
    ''' ntf, this handler fires and rewrites the same value.
    ''' </summary>
    Private Sub RtfWarningCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RtfWarningCheck.CheckedChanged
        If Me.RtfWarningCheck.Checked = True Then
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\ntf", "1")
            Nstatus = True
        Else
            WSHShell.RegWrite("HKEY_CURRENT_USER\Software\JalmeVex\MousePad\ntf", "0")
            Nstatus = False
        End If
    End Sub
End Class
