Public Class PrintTests

    <Fact>
    Public Sub PrintingAPuzzleMakesAPdf()
        Dim pdfFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before As Integer = If(Directory.Exists(pdfFolder), Directory.GetFiles(pdfFolder, "*.pdf").Length, 0)
        OpenPuzzle(0).btnPrint.PerformClick()
        Dim print As frmPrint = MyProject.Forms.frmPrint
        Assert.Equal("113 - 4 Letter Words", print.TextBox1.Text)
        Assert.Equal("73 - 5 Letter Words", print.TextBox2.Text)
        Assert.Equal("B", print.lbl1.Text)
        print.btnPrint.PerformClick()
        Dim limit As Date = Now.AddSeconds(60)
        Do Until (Directory.Exists(pdfFolder) AndAlso Directory.GetFiles(pdfFolder, "*.pdf").Length > before) OrElse Now > limit
            Threading.Thread.Sleep(200)
        Loop
        Assert.True(Directory.GetFiles(pdfFolder, "*.pdf").Length > before)
    End Sub
End Class
