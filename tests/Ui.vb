Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

' One collection, so that the tests, which share the program's forms, run in one fixed order.
<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly)>

''' <summary>
''' Runs every test on one UI thread that keeps pumping the forms' messages between tests, as the
''' program's own message loop does, and raises the controls' events as a click would.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private _key As Key

    Sub New()
        Dim loopThread As New Thread(
            Sub()
                Dim job As Action = Nothing
                Do
                    Application.DoEvents()
                    If Work.TryTake(job, 10) Then job()
                Loop
            End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.Start()
    End Sub

    ''' <summary>Runs a test body on the UI thread and rethrows what it throws.</summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing, finished As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     finished.Set()
                 End Sub)
        ' A window left open for nobody to answer fails the test instead of holding the run for ever.
        If Not finished.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The UI thread did not finish within a minute.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The keyboard that splash starts and sets up once its timer has read the settings.</summary>
    Function Keyboard() As Key
        If _key Is Nothing Then
            Dim start As New splash
            start.Show()
            Pump(3800)
            _key = CType(Field(start, "runform"), Key)
        End If
        Return _key
    End Function

    Function Editor() As TXForm
        Return CType(Field(Keyboard(), "_textForm"), TXForm)
    End Function

    ''' <summary>The plain-text editor chosen by its tab and focused, holding text with the caret at its end.</summary>
    Function Typing(ByVal text As String) As TextBox
        Editor().TabC.SelectedIndex = 0
        rutiny.Dstatus = False
        rutiny.Mstatus = False
        Editor().TXT.Text = text
        Editor().Activate()
        Editor().TXT.Focus()
        Pump(100)
        Editor().TXT.Select(text.Length, 0)
        Return Editor().TXT
    End Function

    ''' <summary>Where the stand-ins in stubs/ report the lines they were started with.</summary>
    Public ReadOnly ReportLog As String = IO.Path.Combine(IO.Path.GetTempPath(), "mousepad-stubs.log")

    Sub ClearReports()
        IO.File.Delete(ReportLog)
    End Sub

    ''' <summary>Waits up to 5 s for a stand-in to report this line.</summary>
    Function Reported(ByVal line As String) As Boolean
        For attempt As Integer = 1 To 50
            If IO.File.Exists(ReportLog) AndAlso IO.File.ReadAllLines(ReportLog).Contains(line) Then Return True
            Pump(100)
        Next
        Return False
    End Function

    ''' <summary>Acts on the X display as a person would, through xdotool.</summary>
    Sub XDo(ByVal args As String)
        Dim xdotool As Process = Process.Start("xdotool", args)
        If Not xdotool.WaitForExit(20000) Then xdotool.Kill()
    End Sub

    ''' <summary>Once the modal window of this title shows, types the text into it, then presses the keys.</summary>
    Sub Answer(ByVal title As String, Optional ByVal text As String = "", Optional ByVal keys As String = "Return")
        Process.Start("sh", "-c ""timeout 20 xdotool search --sync --onlyvisible --name '^" & title & "$' windowactivate %1 sleep 0.5; xdotool type --delay 20 '" & text & "'; xdotool key " & keys & """")
    End Sub

    ''' <summary>A setting in the registry file, read and written as the program does.</summary>
    Function Setting(ByVal name As String) As String
        rutiny.Reg_work()
        Return rutiny.WSHShell.RegRead("HKCU\Software\JalmeVex\MousePad\" & name)
    End Function

    Sub SetTo(ByVal name As String, ByVal value As String)
        rutiny.Reg_work()
        rutiny.WSHShell.RegWrite("HKCU\Software\JalmeVex\MousePad\" & name, value)
    End Sub

    Function Field(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    Sub Pump(ByVal milliseconds As Integer)
        Dim stopAt As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < stopAt
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Sub Raise(ByVal target As Control, ByVal handler As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Sub Click(ByVal ParamArray targets As Control())
        For Each target As Control In targets
            Raise(target, "OnClick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>A right-button click: the press, then the click that follows it.</summary>
    Sub RightClick(ByVal ParamArray targets As Control())
        For Each target As Control In targets
            Press(target, MouseButtons.Right)
            Click(target)
        Next
    End Sub

    Sub Press(ByVal target As Control, ByVal button As MouseButtons)
        Raise(target, "OnMouseDown", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub
End Module
