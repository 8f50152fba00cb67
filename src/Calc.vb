''' <summary>
''' Runs a calculator whose working state lives in the list of a LogForm. Each list line is a
''' one-character prefix (=, +, -, ×, ÷ or ^) followed by the number typed after it. Every Add is
''' followed by counter += 1, so counter indexes the last line. Digit, clear and sign buttons edit
''' only that last line. Operator buttons call Vypocet, which combines the number on the line above
''' with the last line's number using the last line's prefix, log the result as a new "=" line
''' unless that prefix was "=", and then start a new line with their own sign.
''' </summary>
Public Class Calc

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private lg As New LogForm
    ''' <summary>
    ''' p is the number on the line above, d the number on the last line, op the last line's prefix
    ''' and v the latest result; when op is "=" no branch in Vypocet runs, so v keeps its earlier
    ''' value.
    ''' </summary>
    Private p, d, v As Double, op As String

    Private Sub Calc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cstatus = True
        lg.Top = Me.Top - 450
        lg.Left = Me.Left + 10
        lg.Show()
        lg.List.Items.Clear()
        ' The log starts as a single bare "=" line, which reads as 0; while it is the only line,
        ' the Count > 1 checks skip any calculation.
        lg.List.Items.Add("=")
        counter = 0
    End Sub

    Private Sub Calc_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Cstatus = False
        If lg.Visible Then lg.Hide()
    End Sub

    Private Sub DigitsAndSeparator(ByVal sender As Object, ByVal e As System.EventArgs) Handles Digit2Button.Click, Digit3Button.Click, Digit5Button.Click, Digit4Button.Click, Digit6Button.Click, Digit7Button.Click, Digit8Button.Click, Digit9Button.Click, Digit0Button.Click, Digit1Button.Click, DecimalButton.Click
        KeyClick()
        ' Appends the button's Tag text after the last line's prefix, so digits and the separator
        ' build up the number on that line.
        lg.List.Items.Item(counter) = lg.List.Items.Item(counter) & sender.tag
    End Sub
    Private Sub ClearEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        KeyClick()
        ' Keeps only the first character, so the typed number is cleared but the pending operator
        ' stays.
        lg.List.Items.Item(counter) = Mid(lg.List.Items.Item(counter), 1, 1)
    End Sub
    Private Sub Mocnina(ByVal sender As Object, ByVal e As System.EventArgs) Handles PowerButton.Click
        KeyClick()
        ' With only the starting line there is nothing to combine; otherwise the pending operation
        ' is worked out first, e.g. lines "=2" and "^3" give v = 8 and a new "=8" line before the
        ' "^" line is added.
        If lg.List.Items.Count > 1 Then
            Vypocet()
            If op <> "=" Then
                lg.List.Items.Add("=" & v)
                counter += 1
            End If
        End If
        lg.List.Items.Add("^")
        counter += 1
    End Sub
    Private Sub Odmocnina(ByVal sender As Object, ByVal e As System.EventArgs) Handles SquareRootButton.Click
        KeyClick()
        If lg.List.Items.Count > 1 Then
            Vypocet()
            If op <> "=" Then
                lg.List.Items.Add("=" & v)
                counter += 1
            End If
        End If

        ' Takes the number from the current line, which is the new result if one was just added.
        ' An empty number, as in "=" alone, reads as 0. Negative input gives 0.
        Double.TryParse(Mid(lg.List.Items.Item(counter), 2), d)
        If d >= 0 Then v = Math.Sqrt(d) Else v = 0
        lg.List.Items.Add("=" & v)
        counter += 1
    End Sub
    Private Sub Delenie(ByVal sender As Object, ByVal e As System.EventArgs) Handles DivideButton.Click
        KeyClick()
        If lg.List.Items.Count > 1 Then
            Vypocet()
            If op <> "=" Then
                lg.List.Items.Add("=" & v)
                counter += 1
            End If
        End If
        lg.List.Items.Add("÷")
        counter += 1
    End Sub
    Private Sub Nasobenie(ByVal sender As Object, ByVal e As System.EventArgs) Handles MultiplyButton.Click
        KeyClick()
        If lg.List.Items.Count > 1 Then
            Vypocet()
            If op <> "=" Then
                lg.List.Items.Add("=" & v)
                counter += 1
            End If
        End If
        lg.List.Items.Add("×")
        counter += 1
    End Sub
    Private Sub Minus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinusButton.Click
        KeyClick()
        If lg.List.Items.Count > 1 Then
            Vypocet()
            If op <> "=" Then
                lg.List.Items.Add("=" & v)
                counter += 1
            End If
        End If
        lg.List.Items.Add("-")
        counter += 1
    End Sub
    Private Sub Plus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlusButton.Click
        KeyClick()
        If lg.List.Items.Count > 1 Then
            Vypocet()
            If op <> "=" Then
                lg.List.Items.Add("=" & v)
                counter += 1
            End If
        End If
        lg.List.Items.Add("+")
        counter += 1
    End Sub
    Private Sub Vysledok(ByVal sender As Object, ByVal e As System.EventArgs) Handles EqualsButton.Click
        KeyClick()
        If lg.List.Items.Count > 1 Then
            Vypocet()
            ' Logs v even when op is "=", which then repeats the last computed result.
            lg.List.Items.Add("=" & v)
            counter += 1
        End If
    End Sub
    Private Sub Znamienko(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignButton.Click
        Dim a As String
        KeyClick()
        a = Mid(lg.List.Items.Item(counter), 2, 1)
        ' Toggles a minus sign right after the prefix: "+5" becomes "+-5" and "+-5" becomes "+5".
        If a = "-" Then lg.List.Items.Item(counter) = Mid(lg.List.Items.Item(counter), 1, 1) & Mid(lg.List.Items.Item(counter), 3) Else lg.List.Items.Item(counter) = Mid(lg.List.Items.Item(counter), 1, 1) & "-" & Mid(lg.List.Items.Item(counter), 2)
    End Sub
    Public Sub Vypocet()
        On Error GoTo Chyba
        ' If the text after the prefix of the line above can't be converted, such as when it is
        ' empty, the handler at Chyba retries with a leading "0" so it reads as 0, and Resume Next
        ' carries on with the following line.
        p = CType(Mid(lg.List.Items(counter - 1), 2), Double)
        On Error GoTo Chyba2
        ' Same fallback for the last line, e.g. "=12" followed by a bare "+" gives p = 12, d = 0
        ' and v = 12.
        d = CType(Mid(lg.List.Items(counter), 2), Double)
        op = Mid(lg.List.Items(counter), 1, 1)
        If op = "+" Then v = p + d
        If op = "-" Then v = p - d
        If op = "×" Then v = p * d
        If op = "÷" Then v = p / d
        If op = "^" Then v = p ^ d
        Exit Sub
Chyba:
        p = CType("0" & Mid(lg.List.Items(counter - 1), 2), Double)
        Resume Next
Chyba2:
        d = CType("0" & Mid(lg.List.Items(counter), 2), Double)
        Resume Next
    End Sub

End Class
