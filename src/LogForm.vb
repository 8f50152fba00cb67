' Keeps a list whose selected entry, minus its first character, becomes Clip for the Key form's
' paste; clearing leaves a lone "=" entry.
Option Explicit On
Partial Public Class LogForm
    Inherits System.Windows.Forms.Form

    Private Sub Vymaz(ByVal sender As System.Object, ByVal e As EventArgs) Handles ClearButton.Click
        List.Items.Clear()
        List.Items.Add("=")
        counter = 0
    End Sub

    Private Sub DoSchranky(ByVal sender As System.Object, ByVal e As EventArgs) Handles List.SelectedIndexChanged
        Clip = Mid(List.SelectedItem, 2)
    End Sub

End Class
