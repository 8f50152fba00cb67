Imports System.Drawing.Printing
Imports System.Reflection

Public Class PrintTests
    ' Printing itself ends in the page setup and preview dialogs, so these drive the document it
    ' hands the preview, with the text it copies there.
    Private Shared Function PageEnds(ByVal k As Key, ByVal text As String) As List(Of Integer)
        ' The text goes straight into the private field the pages are cut from.
        GetType(Key).GetField("textToPrint", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(k, text)
        Dim ends As New List(Of Integer)
        ' Records _printedLength as each page is printed, so the list holds where each page ended.
        Dim record As PrintPageEventHandler = Sub(sender, e) ends.Add(CInt(Field(k, "_printedLength")))
        AddHandler k.PrintDocument1.PrintPage, record
        ' A preview controller keeps the pages from reaching a printer.
        k.PrintDocument1.PrintController = New PreviewPrintController
        k.PrintDocument1.Print()
        RemoveHandler k.PrintDocument1.PrintPage, record
        Return ends
    End Function

    <Fact>
    Sub PlainTextPrintCutsPagesInOrderAndStartsAgainAtTheFirstCharacter()
        Ui.Run(Sub()
                   Dim k As Key = Keyboard()
                   Dim text As String = String.Join(vbCrLf, Enumerable.Range(1, 150).Select(Function(i) "line " & i))
                   k.PrintDocument1.DefaultPageSettings.Landscape = False
                   Dim ends As List(Of Integer) = PageEnds(k, text)
                   Assert.True(ends.Count > 1)
                   For page As Integer = 1 To ends.Count - 2
                       Assert.True(ends(page) > ends(page - 1))
                   Next
                   Assert.True(ends(ends.Count - 2) < text.Length)
                   ' The page ends rise through the text, and the last event finds _printedLength
                   ' back at 0, so a second print, checked next, starts at the first character
                   ' again and cuts the same pages.
                   Assert.Equal(0, ends.Last())
                   Assert.Equal(ends, PageEnds(k, text))
                   k.PrintDocument1.DefaultPageSettings.Landscape = True
                   ' Landscape pages are shorter, so the same text takes more of them.
                   Assert.True(PageEnds(k, text).Count > ends.Count)
                   k.PrintDocument1.DefaultPageSettings.Landscape = False
               End Sub)
    End Sub
End Class
