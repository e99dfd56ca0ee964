Imports System.IO

Public Class PrintTests
    <Fact>
    Sub ThePrintPicturePrintsTheSettingsWindowAsAPdf()
        ' The test relies on the default printer writing PDF files into this folder. The files
        ' already there are listed so that only new ones count.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(folder)
        Dim before = Directory.GetFiles(folder, "*.pdf")
        Ui.Run(Sub()
                   Dim settings = Ui.Open(Of Form7)(Function(start) start.setbutton)
                   ' Lets the window paint before the click, since printing copies the window's
                   ' pixels from the screen.
                   Application.DoEvents()
                   Ui.Click(settings.PictureBox1)
                   settings.Close()
               End Sub)

        Dim page = Path.Combine(Path.GetTempPath(), "hrnotifier-printed")
        Dim watch = Stopwatch.StartNew()
        ' Polls every half second for up to a minute. Render fails while a new PDF is still being
        ' written, so an unfinished file is simply tried again.
        Do Until Directory.GetFiles(folder, "*.pdf").Except(before).Any(Function(pdf) Render(pdf, page))
            Assert.True(watch.Elapsed < TimeSpan.FromSeconds(60), "No PDF was printed.")
            Threading.Thread.Sleep(500)
        Loop
        Using image As New Bitmap(page & ".png")
            Dim colours As New HashSet(Of Integer)
            For x = 0 To image.Width - 1
                For y = 0 To image.Height - 1
                    colours.Add(image.GetPixel(x, y).ToArgb())
                Next
            Next
            ' A blank page has one colour, a blank picture two; the drawn window has hundreds.
            Assert.True(colours.Count > 100, "The printed page holds no picture of the window.")
        End Using
    End Sub

    ''' <summary>Renders the PDF's first page to a PNG with pdftoppm; false while the PDF is not whole.</summary>
    Private Shared Function Render(pdf As String, page As String) As Boolean
        ' -singlefile writes exactly page.png with no page-number suffix, which is the file opened
        ' below; -r 30 keeps the image, and so the pixel loop, small.
        Using pdftoppm = Process.Start(New ProcessStartInfo("pdftoppm", $"-png -r 30 -singlefile ""{pdf}"" ""{page}""") With {.UseShellExecute = False})
            pdftoppm.WaitForExit()
            Return pdftoppm.ExitCode = 0
        End Using
    End Function
End Class
