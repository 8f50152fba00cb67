' Declares the designer-side fields of a Windows Forms window whose surface is a large set of
' Label controls laid out as keys: letters, digits, arrows and navigation keys, editing commands
' such as cut, copy, paste, undo and save, diacritic and special keys, plus a status bar and two
' radio buttons for Slovak or Czech. Alongside the controls it keeps private working state:
' companion TXForm, BackupForm and SettingsForm instances, coordinates, text buffers and a
' StringBuilder. It also imports two user32 functions, one to read a key's state and one to
' synthesize key presses. Every control is declared WithEvents, so handlers in other parts of this
' partial class can bind with Handles clauses. Each such field is Nothing until it is assigned.
Partial Public Class Key
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run before the constructor body. Each Key instance therefore creates its
    ''' own TXForm, BackupForm and SettingsForm before InitializeComponent runs, and keeps them for
    ''' its lifetime.
    ''' </summary>
    Private _textForm As New TXForm
    Private _backupStore As New BackupForm
    Private setform As New SettingsForm
    Private xpos As Integer
    Private ypos As Integer
    Private KeySt As String
    Private textToPrint As String
    Private Prepis As Boolean
    ''' <summary>
    ''' A single StringBuilder is created with the form and reused rather than allocated per use, so
    ''' whatever appends to it must clear it when a fresh string is needed.
    ''' </summary>
    Private builder As New System.Text.StringBuilder
    Private layoutName As String
    ''' <summary>
    ''' Declare imports default to ANSI marshaling, which is harmless here because only integers
    ''' cross the boundary. The low-order bit of the result is the toggle state, for example whether
    ''' Caps Lock is on, and the high-order bit means the key is currently down.
    ''' </summary>
    Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Integer
    ''' <summary>
    ''' A complete synthetic keystroke takes two calls: first with dwFlags 0 for the press, then
    ''' with KEYEVENTF_KEYUP for the release. Skipping the second call leaves the key reported as
    ''' held down.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    ''' <summary>
    ''' Keys.CapsLock has the same numeric value as the Win32 virtual-key code, 20. It can be passed
    ''' to GetKeyState as is, or narrowed to Byte for keybd_event. Unlike the constant below, it is
    ''' an ordinary field and can be reassigned.
    ''' </summary>
    Private VK_KLAVES As Integer = Keys.CapsLock
    ''' <summary>
    ''' Passing this flag value, &amp;H2, in dwFlags marks a keybd_event call as a key release
    ''' rather than a press.
    ''' </summary>
    Private Const KEYEVENTF_KEYUP As Integer = &H2
    Private _lockPanel As Short
    Private _printedLength As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields stay Nothing until
    ''' it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Managed resources held in components are released only when disposing is True, which means
    ''' an explicit Dispose call, not finalization.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components can be Nothing if the form owns no non-visual components, so it is
            ' checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases so the Form can release its window handle and dispose
        ' its child controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' SBar uses the older StatusBar control rather than StatusStrip.
    ''' </summary>
    Friend WithEvents SBar As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' Radio buttons that share a parent container are mutually exclusive automatically, so
    ''' choosing one of these two language options clears the other without extra code.
    ''' </summary>
    Friend WithEvents SlovakRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CzechRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These keys are Labels, which cannot take input focus. Clicking one leaves focus on whatever
    ''' control already had it.
    ''' </summary>
    Friend WithEvents KeyF16 As System.Windows.Forms.Label
    Friend WithEvents NationalKey1 As System.Windows.Forms.Label
    Friend WithEvents NationalKey3 As System.Windows.Forms.Label
    Friend WithEvents NationalKey2 As System.Windows.Forms.Label
    Friend WithEvents NationalKey4 As System.Windows.Forms.Label
    Friend WithEvents TAB As System.Windows.Forms.Label
    Friend WithEvents CAPS As System.Windows.Forms.Label
    Friend WithEvents KeyS1 As System.Windows.Forms.Label
    Friend WithEvents KeyS2 As System.Windows.Forms.Label
    Friend WithEvents KeyBackspace As System.Windows.Forms.Label
    Friend WithEvents KeyEnter As System.Windows.Forms.Label
    Friend WithEvents KeyKbt As System.Windows.Forms.Label
    Friend WithEvents KeyDct As System.Windows.Forms.Label
    Friend WithEvents DEL As System.Windows.Forms.Label
    Friend WithEvents KeyPageDown As System.Windows.Forms.Label
    Friend WithEvents KeyPageUp As System.Windows.Forms.Label
    Friend WithEvents EndKey As System.Windows.Forms.Label
    Friend WithEvents HomeKey As System.Windows.Forms.Label
    Friend WithEvents ArrowUpKey As System.Windows.Forms.Label
    Friend WithEvents ArrowLeftKey As System.Windows.Forms.Label
    Friend WithEvents ArrowDownKey As System.Windows.Forms.Label
    Friend WithEvents ArrowRightKey As System.Windows.Forms.Label
    Friend WithEvents UnicodeToggleKey As System.Windows.Forms.Label
    Friend WithEvents SpaceKey As System.Windows.Forms.Label
    Friend WithEvents LetterKeyQ As System.Windows.Forms.Label
    Friend WithEvents CharKeyDE As System.Windows.Forms.Label
    Friend WithEvents CharKeyDI As System.Windows.Forms.Label
    Friend WithEvents CharKeyDA As System.Windows.Forms.Label
    Friend WithEvents CharKeyDY As System.Windows.Forms.Label
    Friend WithEvents CharKeyDZ As System.Windows.Forms.Label
    Friend WithEvents CharKeyDT As System.Windows.Forms.Label
    Friend WithEvents CharKeyDC As System.Windows.Forms.Label
    Friend WithEvents CharKeyDS As System.Windows.Forms.Label
    Friend WithEvents CharKeyDL As System.Windows.Forms.Label
    Friend WithEvents PlusKey As System.Windows.Forms.Label
    Friend WithEvents LetterKeyI As System.Windows.Forms.Label
    Friend WithEvents LetterKeyU As System.Windows.Forms.Label
    Friend WithEvents LetterKeyO As System.Windows.Forms.Label
    Friend WithEvents LetterKeyP As System.Windows.Forms.Label
    Friend WithEvents LetterKeyT As System.Windows.Forms.Label
    Friend WithEvents LetterKeyR As System.Windows.Forms.Label
    Friend WithEvents LetterKeyE As System.Windows.Forms.Label
    Friend WithEvents LetterKeyW As System.Windows.Forms.Label
    Friend WithEvents LetterKeyZ As System.Windows.Forms.Label
    Friend WithEvents LetterKeyV As System.Windows.Forms.Label
    Friend WithEvents LetterKeyC As System.Windows.Forms.Label
    Friend WithEvents LetterKeyX As System.Windows.Forms.Label
    Friend WithEvents LetterKeyY As System.Windows.Forms.Label
    Friend WithEvents LetterKeyK As System.Windows.Forms.Label
    Friend WithEvents LetterKeyH As System.Windows.Forms.Label
    Friend WithEvents LetterKeyG As System.Windows.Forms.Label
    Friend WithEvents LetterKeyF As System.Windows.Forms.Label
    Friend WithEvents LetterKeyA As System.Windows.Forms.Label
    Friend WithEvents LetterKeyS As System.Windows.Forms.Label
    Friend WithEvents LetterKeyD As System.Windows.Forms.Label
    Friend WithEvents LetterKeyJ As System.Windows.Forms.Label
    Friend WithEvents LetterKeyL As System.Windows.Forms.Label
    Friend WithEvents LetterKeyM As System.Windows.Forms.Label
    Friend WithEvents LetterKeyN As System.Windows.Forms.Label
    Friend WithEvents LetterKeyB As System.Windows.Forms.Label
    ''' <summary>
    ''' These identifiers contain non-ASCII letters, which Visual Basic accepts. The file must be
    ''' saved in an encoding that preserves them, or these names and any Handles clauses that refer
    ''' to them will no longer match.
    ''' </summary>
    Friend WithEvents DÔ As System.Windows.Forms.Label
    Friend WithEvents DŇ As System.Windows.Forms.Label
    Friend WithEvents DÚ As System.Windows.Forms.Label
    Friend WithEvents DÄ As System.Windows.Forms.Label
    Friend WithEvents FunctionKeyF17 As System.Windows.Forms.Label
    Friend WithEvents FunctionKeyF15 As System.Windows.Forms.Label
    Friend WithEvents ZoomKey As System.Windows.Forms.Label
    Friend WithEvents ClipboardKey As System.Windows.Forms.Label
    Friend WithEvents PasteKey As System.Windows.Forms.Label
    Friend WithEvents CopyKey As System.Windows.Forms.Label
    Friend WithEvents CutKey As System.Windows.Forms.Label
    Friend WithEvents SaveAsKey As System.Windows.Forms.Label
    Friend WithEvents SaveKey As System.Windows.Forms.Label
    Friend WithEvents OpenKey As System.Windows.Forms.Label
    Friend WithEvents NewKey As System.Windows.Forms.Label
    Friend WithEvents RedoKey As System.Windows.Forms.Label
    Friend WithEvents UndoKey As System.Windows.Forms.Label
    Friend WithEvents PrintKey As System.Windows.Forms.Label
    Friend WithEvents HelpKey As System.Windows.Forms.Label
    Friend WithEvents SettingsKey As System.Windows.Forms.Label
    Friend WithEvents SpecialKey1 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey2 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey3 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey5 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey4 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey6 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey7 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey8 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey9 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey10 As System.Windows.Forms.Label
    ''' <summary>
    ''' DÄA and DŇA are separate fields from DÄ and DŇ. Handlers must name the exact identifier they
    ''' mean.
    ''' </summary>
    Friend WithEvents DÄA As System.Windows.Forms.Label
    Friend WithEvents DŇA As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey1 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey3 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey2 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey11 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey13 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey12 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey14 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey16 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey15 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey17 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey19 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey18 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey20 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey21 As System.Windows.Forms.Label
    Friend WithEvents SpecialKey22 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey5 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey6 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey7 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey8 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey10 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey11 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey9 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey12 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey13 As System.Windows.Forms.Label
    Friend WithEvents DiacriticKey14 As System.Windows.Forms.Label
    Friend WithEvents AccentKey As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on where the keys appear or on their tab
    ''' order. Both come from the properties set on each control.
    ''' </summary>
    Friend WithEvents StandardKey1 As System.Windows.Forms.Label
    Friend WithEvents StandardKey0 As System.Windows.Forms.Label
    Friend WithEvents StandardKey9 As System.Windows.Forms.Label
    Friend WithEvents StandardKey8 As System.Windows.Forms.Label
    Friend WithEvents StandardKey7 As System.Windows.Forms.Label

End Class
