Public Class PrintTests

    ' Needs a default printer that writes PDF files into $HOME/PDF: stubs/pdf-printer.sh.
    <Fact>
    Public Sub PrintSendsTheWorksheetToThePrinterAndRestoresTheForm()
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        IO.Directory.CreateDirectory(folder)
        Dim before = IO.Directory.GetFiles(folder, "*.pdf")
        Using form = Deal("የልብስ አይነቶች")
            Dim score = form.SCORE_Label1.Text
            Dim place = form.SCORE_Label1.Location
            ' Cancel in the print dialog prints nothing; OK prints the worksheet.
            For Each reply In {"Cancel", Nothing}
                Answer(AddressOf form.PrintButton101.PerformClick, reply)

                Assert.Equal(score, form.SCORE_Label1.Text)
                Assert.Equal(14, form.SCORE_Label1.Font.Size)
                Assert.Equal(place, form.SCORE_Label1.Location)
                Assert.True(form.START_Button1.Visible)
                Assert.True(form.PrintButton101.Visible)
            Next
        End Using
        Dim waited = Stopwatch.StartNew()
        Dim printed As String() = {}
        While printed.Length = 0 AndAlso waited.Elapsed.TotalSeconds < 20
            Threading.Thread.Sleep(200)
            printed = IO.Directory.GetFiles(folder, "*.pdf").Except(before).ToArray()
        End While
        ' A printed cancel would land as a second file soon after.
        Threading.Thread.Sleep(5000)
        printed = IO.Directory.GetFiles(folder, "*.pdf").Except(before).ToArray()
        Assert.Single(printed)
        Assert.True(New IO.FileInfo(printed(0)).Length > 0)
    End Sub

End Class
