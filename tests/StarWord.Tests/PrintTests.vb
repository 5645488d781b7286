''' <summary>
''' Opens the first puzzle, checks the word-count headings and label on the print form, then clicks
''' print and polls the PDF folder under HOME for a new file. A single 60-second deadline bounds
''' both the wait for the file and the repeated pdftotext extraction. The extraction repeats until
''' the second heading appears in the text.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintingAPuzzleMakesAPdf()
        Dim pdfFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' Counts the PDFs already present, or zero if the folder is missing, so that a new file
        ' shows up as a higher count.
        Dim before As Integer = If(Directory.Exists(pdfFolder), Directory.GetFiles(pdfFolder, "*.pdf").Length, 0)
        OpenPuzzle(0).btnPrint.PerformClick()
        Dim print As frmPrint = MyProject.Forms.frmPrint
        Assert.Equal("113 - 4 Letter Words", print.TextBox1.Text)
        Assert.Equal("73 - 5 Letter Words", print.TextBox2.Text)
        Assert.Equal("B", print.lbl1.Text)
        print.btnPrint.PerformClick()
        ' Both loops below share this deadline, so the whole wait stays within 60 seconds of the
        ' click.
        Dim limit As Date = Now.AddSeconds(60)
        Do Until (Directory.Exists(pdfFolder) AndAlso Directory.GetFiles(pdfFolder, "*.pdf").Length > before) OrElse Now > limit
            Threading.Thread.Sleep(200)
        Loop
        ' Picks the newest file by last write time.
        Dim pdf As String = Directory.GetFiles(pdfFolder, "*.pdf").OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
        Dim text As String = ""
        ' Reads again until the last expected heading appears, since the file may still be
        ' incomplete when first found.
        Do Until text.Contains("5 Letter Words") OrElse Now > limit
            Threading.Thread.Sleep(200)
            ' The path is quoted in case it contains spaces, and "-" makes pdftotext write to
            ' standard output, which is redirected here.
            Dim reader As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            text = reader.StandardOutput.ReadToEnd()
            reader.WaitForExit()
        Loop
        Assert.Contains("113 - 4 Letter Words", text)
        Assert.Contains("73 - 5 Letter Words", text)
    End Sub
End Class
