''' <summary>
''' Shows a splash form at startup that opens the Key form and, on the first timer tick, hides
''' itself and loads settings from the current user's MousePad registry key. Each stored value sets
''' one piece of state: swapped y and z letter keys, a notification flag, the language of texts,
''' tips and file menu, the tab setting and a file flag. Any error while loading ends the program
''' after a message.
''' </summary>
Public Class splash

    Dim runform As New Key
    Dim stfrm As New SettingsForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    <STAThread()> Public Shared Sub Main()
        Application.Run(splash)
    End Sub

    Private Sub splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The settings are read in the tick handler rather than here during Load.
        Timer1.Enabled = True
        runform.Show()

        ActivateAnApp("MousePad")

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Hide()

        ' From here on, any runtime error, such as a missing registry value, jumps to chyba.
        On Error GoTo chyba
        Reg_work()

        Dim kto As String


        kto = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\key")
        If kto = "1" Then
            runform.LetterKeyY.Text = "z"
            runform.LetterKeyZ.Text = "y"
        Else
            runform.LetterKeyY.Text = "y"
            runform.LetterKeyZ.Text = "z"
        End If

        kto = WSHShell.Regread("HKCU\Software\JalmeVex\MousePad\ntf")
        ' kto is compared as a number, so a non-numeric value raises an error and goes to chyba.
        If (kto) = 1 Then
            Nstatus = True
        Else
            Nstatus = False
        End If

        ' ****** Funkcie prekladu
        kto = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\lng")

        If kto = "1" Then
            runform.CzechRadio.Checked = True
            CZtexty()
            SKtipy()
            LoadSlovakFileMenu()
            CzechMessages = True
        Else
            runform.SlovakRadio.Checked = True
            SKtexty()
            CZtipy()
            LoadCzechFileMenu()
            CzechMessages = False
        End If

        kto = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\tab")
        TABULATOR = kto

        kto = WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\fil")
        If kto = "1" Then
            Rich = True
        Else
            Rich = False
        End If

        ' The settings form reads its own values, using the same error handler.
        stfrm.RegRead()


        ' Stopping the timer makes the load run only once.
        Timer1.Enabled = False
        Exit Sub
chyba:
        ' The timer is stopped before the modal message so it cannot tick again while the message
        ' is shown.
        Timer1.Enabled = False
        MsgBox("Program je poškodený alebo sú poškodené nastavenia v registroch!", MsgBoxStyle.Critical)
        End

    End Sub
End Class
