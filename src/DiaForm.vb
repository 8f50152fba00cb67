''' <summary>
''' Collects characters into the Uni box from a grid of buttons and hands the result to rutiny.
''' Every button press appends its own text, and the confirm button stores the text in rutiny.Clip
''' and hides the form. rutiny.Ustatus is True from load until the form is confirmed or closed.
''' </summary>
Public Class DiaForm
    Private Sub a0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles a9.Click, a8.Click, a7.Click, a6.Click, a50.Click, a51.Click, a52.Click, a53.Click, a54.Click, a55.Click, a56.Click, a57.Click, a58.Click, a59.Click, a60.Click, a61.Click, a62.Click, a63.Click, a64.Click, a65.Click, a66.Click, a67.Click, a68.Click, a69.Click, a49.Click, a48.Click, a47.Click, a46.Click, a45.Click, a44.Click, a43.Click, a42.Click, a41.Click, a40.Click, a4.Click, a39.Click, a38.Click, a37.Click, a36.Click, a35.Click, a34.Click, a33.Click, a32.Click, a31.Click, a30.Click, a5.Click, a29.Click, a28.Click, a27.Click, a26.Click, a25.Click, a24.Click, a23.Click, a22.Click, a21.Click, a20.Click, a3.Click, a19.Click, a18.Click, a17.Click, a16.Click, a15.Click, a14.Click, a13.Click, a12.Click, a11.Click, a10.Click, a2.Click, a1.Click, a0.Click
        rutiny.KeyClick()
        ' The check happens before appending, so a button whose text is several characters long
        ' can push the length past 11 (10 plus "ab" gives 12).
        If Len(Uni.Text) < 11 Then
            Uni.Text &= sender.text
        End If
    End Sub

    Private Sub Vybrane(ByVal sender As Object, ByVal e As System.EventArgs) Handles button.Click
        rutiny.Clip = Uni.Text
        ' Hiding does not raise Closed, so Ustatus is cleared here instead.
        Me.Hide()
        rutiny.Ustatus = False
    End Sub

    Private Sub DiaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs only before the first showing, so a form that is hidden and shown again keeps
        ' its earlier text.
        Uni.Text = ""
        rutiny.Ustatus = True
    End Sub

    Private Sub DiaForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        rutiny.Ustatus = False
    End Sub
End Class
