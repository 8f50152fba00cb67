Namespace My.Resources
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' Holds the resource manager once it has been created; it stays Nothing until
        ''' ResourceManager is first read.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Holds whatever culture was last assigned through Culture, and stays Nothing until a
        ''' caller sets it.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is built on first access for the "MousePad.Resources" base name in
                ' this assembly, and the cached instance is returned on every later read.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MousePad.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace

Module rutiny

    ''' <summary>
    ''' Brings the window whose title matches vAppTitle to the front and returns True. A failure
    ''' does not return to the caller: it shows the critical message box and End stops the whole
    ''' program.
    ''' </summary>
    Function ActivateAnApp(ByVal vAppTitle As String) As Boolean
        ' If AppActivate throws, for example because no window has that title, control jumps to
        ' L0.
        On Error GoTo L0
        ActivateAnApp = False
        AppActivate(vAppTitle)
        Return True
L0:
        MsgBox("Program je poškodený alebo sú poškodené nastavenia v registroch!", MsgBoxStyle.Critical)
        End
    End Function

    Public counter As Integer = 0
    Public DigBuffer As String = ""
    Public TXTfileName As String = "Nový.txt"
    Public RTFfileName As String = "Nový.rtf"
    Public Tname As String = ""
    Public Rname As String = ""
    Public WinDir As String
    Public modT As Boolean = False
    Public modR As Boolean = False
    ''' <summary>
    ''' In VB.NET every name in a declaration list takes the trailing As type, so both arrays are
    ''' String, and each has 11 slots, indexed 0 to 10.
    ''' </summary>
    Public RichUndoStack(10), TextUndoStack(10) As String
    ''' <summary>
    ''' Both names are Integer because they share the trailing As clause.
    ''' </summary>
    Public Tpos, Rpos As Integer
    Public Prva As Boolean = False
    Public Fstatus As Boolean = False
    ''' <summary>
    ''' With no initializer, this starts as False. NoValue starts at 0, and FNstatus and TABULATOR
    ''' start at 0 as well.
    ''' </summary>
    Public Nstatus As Boolean
    Public Cstatus As Boolean = False
    Public Ustatus As Boolean = False
    Public Wstatus As Boolean = False
    Public Dstatus As Boolean = False
    Public Mstatus As Boolean = False
    ''' <summary>
    ''' Both of these counters start at 1 rather than the Integer default of 0.
    ''' </summary>
    Public MPole As Integer = 1
    Public Fpole As Integer = 1
    Public Clip As String = ""
    Public oldSada As String
    Public oldSize As String
    Public CzechMessages As Boolean
    Public NoValue As Integer
    Public chars As String
    Public Cesky As Boolean
    Public Rich As Boolean
    Public Pos As Integer
    Public Datum As String
    Public TimeText As String
    Public DayText As String
    Public TypingKey As String = ""
    ''' <summary>
    ''' The array has 16 slots (0 to 15). CZtexty and SKtexty fill only slots 1 to 14, leaving 0 and
    ''' 15 untouched, and they set slots 8, 10 and 11 to empty strings.
    ''' </summary>
    Public ShellTexts(15) As String
    ''' <summary>
    ''' The array has 27 slots, and both CZtipy and SKtipy assign every one of them, from 0 to 26.
    ''' </summary>
    Public ButtonTips(26) As String
    ''' <summary>
    ''' The array has 18 slots. The two menu loaders fill slots 1 to 17, so slot 0 keeps its default
    ''' of Nothing.
    ''' </summary>
    Public FileMenuTexts(17) As String
    Public DisplayTexts(10) As String
    Public SHstatus As Boolean = False
    Public CPstatus As Boolean = False
    Public FNstatus As Short
    Public TABULATOR As Short

    ''' <summary>
    ''' These form instances are created when the module is first initialized, and the whole program
    ''' shares them.
    ''' </summary>
    Private WithEvents tfrm As New TXForm
    Private WithEvents bkp As New BackupForm
    Private WithEvents frm1 As New Key
    Private WithEvents unic As New DiaForm

    ''' <summary>
    ''' Creates a late-bound WScript.Shell COM object and stores it in WSHShell. Any code that uses
    ''' WSHShell needs this to have run first, because the field is Nothing until then.
    ''' </summary>
    Public Sub Reg_work()
        WSHShell = CreateObject("WScript.Shell")
    End Sub

    ''' <summary>
    ''' Asks FileSystemObject for the path of special folder 0 and stores it in WinDir, which
    ''' KeyClick uses to locate its sound file.
    ''' </summary>
    Sub WINdirectory()
        Dim fs

        fs = CreateObject("Scripting.FileSystemObject")

        WinDir = fs.GetSpecialFolder(0).Path
        ' Releases the late-bound COM reference once the path string has been copied out.
        fs = Nothing

    End Sub
    ''' <summary>
    ''' CZtexty and SKtexty write the same ShellTexts slots with Czech and Slovak wording
    ''' respectively. Whichever one runs last decides the texts in use.
    ''' </summary>
    Sub CZtexty()
        ShellTexts(1) = "Tento počítač"
        ShellTexts(2) = "Spustit"
        ShellTexts(3) = "Zobrazit pracovní plochu"
        ShellTexts(4) = "Minimalizovat všechno"
        ShellTexts(5) = "Otevřít"
        ShellTexts(6) = "Tisk"
        ShellTexts(7) = "Uložit"
        ShellTexts(8) = ""
        ShellTexts(9) = "Nový soubor"
        ShellTexts(10) = ""
        ShellTexts(11) = ""
        ShellTexts(12) = "Vyjmout"
        ShellTexts(13) = "Kopírovat"
        ShellTexts(14) = "Vložit"
    End Sub
    Sub SKtexty()
        ShellTexts(1) = "Tento počítač"
        ShellTexts(2) = "Spustiť"
        ShellTexts(3) = "Zobraziť pracovnú plochu"
        ShellTexts(4) = "Minimalizovať všetko"
        ShellTexts(5) = "Otvoriť"
        ShellTexts(6) = "Tlač"
        ShellTexts(7) = "Uložiť"
        ShellTexts(8) = ""
        ShellTexts(9) = "Nový súbor"
        ShellTexts(10) = ""
        ShellTexts(11) = ""
        ShellTexts(12) = "Vystrihnúť"
        ShellTexts(13) = "Kopírovať"
        ShellTexts(14) = "Vložiť"
    End Sub

    ''' <summary>
    ''' SKtipy and CZtipy assign the same 27 ButtonTips slots, so calling one completely replaces
    ''' the texts set by the other.
    ''' </summary>
    Sub SKtipy()
		ButtonTips(0)="Pôvodné písmo"
		ButtonTips(1)="Tučné"
		ButtonTips(2)="Šikmé"
		ButtonTips(3)="Podčiarknuté"
		ButtonTips(4)="Prečiarknuté"
		ButtonTips(5)="Zarovnať naľavo"
		ButtonTips(6)="Centrovať"
		ButtonTips(7)="Zarovnať napravo"
		ButtonTips(8)="Vyplniť"
		ButtonTips(9)="Farba písma"
		ButtonTips(10)="Farba pozadia"
		ButtonTips(11)="Vložiť čas"
        ButtonTips(12) = "Vložiť dátum"
        ButtonTips(13) = "Vybrať všetko"
        ButtonTips(14) = "Zoradiť vzostupne"
        ButtonTips(15) = "Zoradiť zostupne"
        ButtonTips(16) = "Previesť na veľké písmená"
        ButtonTips(17) = "Previesť na malé písmená"
        ButtonTips(18) = "Invertovať malé a veľké písmená"
        ButtonTips(19) = "Očíslovať riadky"
        ButtonTips(20) = "Zalamovať text"
        ButtonTips(21) = "TXT previesť do RTF"
        ButtonTips(22) = "RTF previesť na TXT"
		ButtonTips(23)="Vymeniť TXT s RTF"
        ButtonTips(24) = "Na začiatok dokumentu"
        ButtonTips(25) = "Na koniec dokumentu"
        ButtonTips(26) = "Odstrániť diakritiku"


    End Sub
    Sub CZtipy()
		ButtonTips(0)="Původní písmo"
		ButtonTips(1)="Tučné"
		ButtonTips(2)="Šikmé"
		ButtonTips(3)="Podtrhnuté"
		ButtonTips(4)="Přeškrtnuté"
		ButtonTips(5)="Zarovnat nalevo"
		ButtonTips(6)="Vystředit"
		ButtonTips(7)="Zarovnat napravo"
		ButtonTips(8)="Vyplnit"
		ButtonTips(9)="Barva písma"
		ButtonTips(10)="Barva pozadí"
		ButtonTips(11)="Vložit čas"
        ButtonTips(12) = "Vložit datum"
        ButtonTips(13) = "Vybrat všechno"
        ButtonTips(14) = "Seřadit vzestupně"
        ButtonTips(15) = "Seřadit sestupně"
        ButtonTips(16) = "Převést na velká písmena"
        ButtonTips(17) = "Převést na malá písmena"
        ButtonTips(18) = "Invertovat malá a velká písmena"
        ButtonTips(19) = "Očíslovat řádky"
        ButtonTips(20) = "Zalamovat text"
        ButtonTips(21) = "TXT převést do RTF"
        ButtonTips(22) = "RTF převést na TXT"
		ButtonTips(23)="Vyměnit TXT s RTF"
        ButtonTips(24) = "Na začátek dokumentu"
        ButtonTips(25) = "Na konec dokumentu"
        ButtonTips(26) = "Odstránit diakritiku"

    End Sub

    ''' <summary>
    ''' LoadSlovakFileMenu and LoadCzechFileMenu fill the same FileMenuTexts slots, 1 to 17. The
    ''' index a menu item reads must match the slot written here.
    ''' </summary>
    Sub LoadSlovakFileMenu()
        FileMenuTexts(1) = "Nastavenia"
        FileMenuTexts(2) = "Pomocník"
        FileMenuTexts(3) = "Tlač"
        FileMenuTexts(4) = "Akcia Späť"
        FileMenuTexts(5) = "Akcia Znovu"
        FileMenuTexts(6) = "Nový súbor"
        FileMenuTexts(7) = "Otvoriť súbor"
        FileMenuTexts(8) = "Uložiť"
        FileMenuTexts(9) = "Uložiť ako..."
        FileMenuTexts(10) = "Vystrihnúť"
        FileMenuTexts(11) = "Kopírovať"
        FileMenuTexts(12) = "Vložiť"
        FileMenuTexts(13) = "Schránka"
        FileMenuTexts(14) = "Lupa"
        FileMenuTexts(15) = "E-mail"
        FileMenuTexts(16) = "Kalkulačka"
        FileMenuTexts(17) = "Premiestniť klávesnicu"

    End Sub
    Sub LoadCzechFileMenu()
        FileMenuTexts(1) = "Nastavení"
        FileMenuTexts(2) = "Nápověda"
        FileMenuTexts(3) = "Tisk"
        FileMenuTexts(4) = "Akce Zpět"
        FileMenuTexts(5) = "Akce Znovu"
        FileMenuTexts(6) = "Nový soubor"
        FileMenuTexts(7) = "Otevřít soubor"
        FileMenuTexts(8) = "Uložit"
        FileMenuTexts(9) = "Uložit jako..."
        FileMenuTexts(10) = "Vyjmout"
        FileMenuTexts(11) = "Kopírovat"
        FileMenuTexts(12) = "Vložit"
        FileMenuTexts(13) = "Schránka"
        FileMenuTexts(14) = "Lupa"
        FileMenuTexts(15) = "E-mail"
        FileMenuTexts(16) = "Kalkulačka"
        FileMenuTexts(17) = "Přesunout klávesnici"
    End Sub

    ''' <summary>
    ''' This field is Nothing until Reg_work assigns the shell object.
    ''' </summary>
    Public WSHShell As Object
    Sub KeyClick()
      
        ' The path depends on WINdirectory having set WinDir first. If WinDir is still Nothing,
        ' the concatenation yields just "\key_press.wav".
        My.Computer.Audio.Play(WinDir & "\key_press.wav")
    End Sub

    ''' <summary>
    ''' This class exists only as a holder for a user32 declaration. Auto marshals the StringBuilder
    ''' using the platform's default character set.
    ''' </summary>
    Public Class KeyboardAPI
        ''' <summary>
        ''' The caller must pass a StringBuilder with enough capacity, because the API writes the
        ''' active keyboard layout identifier into it as a string. A nonzero return value means
        ''' success.
        ''' </summary>
        Declare Auto Function GetKeyboardLayoutName Lib "user32.dll" Alias "GetKeyboardLayoutName" _
           (ByVal pwszKLID As System.Text.StringBuilder) As Int64
    End Class
    Public UpperCaseShown As Boolean = False
    Public DialogKey As String
    Public ObjK As String
    Public Sust As String
    Public ShowWarnings As Boolean = True

    ''' <summary>
    ''' All five names share the trailing As Boolean, so each one is Boolean and starts as False.
    ''' </summary>
    Public IsBold, IsItalic, IsUnderline, IsStrikethrough, IsWrapped As Boolean
    ''' <summary>
    ''' These flags mirror the five above, one for one, under Rich-prefixed names. They are also all
    ''' Boolean and start as False.
    ''' </summary>
    Public RichIsBold, RichIsItalic, RichIsUnderline, RichIsStrikethrough, RichIsWrapped As Boolean
End Module
