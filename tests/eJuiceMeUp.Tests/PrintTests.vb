Imports System.Diagnostics
Imports System.Threading

''' <summary>
''' Prints to the CUPS PDF printer that .ci/run sets up as the default printer; its PDFs land in
''' $HOME/PDF.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Combining with a null HOME throws when the type initializer runs, so these tests need HOME
    ''' set.
    ''' </summary>
    Private Shared ReadOnly PdfDir As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    Private Shared Function Run(ByVal command As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(command, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            ' Reading all output before waiting keeps a full pipe from blocking the child, which
            ' would stall both sides.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    Private Shared Function Jobs() As Integer
        ' With -W all, lpstat lists completed jobs as well as pending ones, so each submitted job
        ' adds one line that stays after it prints and the count can be compared before and after.
        Return Run("lpstat", "-W all -o").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    Private Shared Function Pdfs() As Dictionary(Of String, DateTime)
        Directory.CreateDirectory(PdfDir)
        ' Each path maps to its last write time, so NextPdf can tell an overwritten file from an
        ' untouched one.
        Return Directory.GetFiles(PdfDir, "*.pdf").ToDictionary(Function(p) p, Function(p) File.GetLastWriteTimeUtc(p))
    End Function

    ''' <summary>
    ''' Waits for a PDF that is new or rewritten since the snapshot and readable, and gives its
    ''' page count and text.
    ''' </summary>
    Private Shared Function NextPdf(ByVal before As Dictionary(Of String, DateTime)) As Tuple(Of Integer, String)
        For i As Integer = 1 To 300
            For Each pdf In Pdfs()
                ' A file present in the snapshot with the same write time is old output and is
                ' skipped.
                If before.ContainsKey(pdf.Key) AndAlso before(pdf.Key) = pdf.Value Then Continue For
                Dim info As String = Run("pdfinfo", """" & pdf.Key & """")
                Dim pages As String = info.Split({vbLf}, StringSplitOptions.None).FirstOrDefault(Function(l) l.StartsWith("Pages:"))
                ' "Pages:" is six characters, so Substring(6) leaves the count, such as "Pages:
                ' 1" giving 1; while the file is half written no such line appears and the loop
                ' tries again.
                If pages IsNot Nothing Then Return Tuple.Create(CInt(pages.Substring(6).Trim()), Run("pdftotext", """" & pdf.Key & """ -"))
            Next
            ' 300 rounds of 100 ms give up after about 30 seconds plus tool run time.
            Thread.Sleep(100)
        Next
        Throw New TimeoutException("no PDF came out of the printer")
    End Function

    <Fact>
    Public Sub PrintCardPrintsTheRecipeOnOnePageAndCancelPrintsNothing()
        Dim f = StartMain()
        f.lbFileName.Text = "berry.rec"
        f.txtFlav1Label.Text = "Strawberry"
        f.txtFlavor1.Text = "10"
        f.txtFlav8Label.Text = "Vanilla"
        f.txtFlavor8.Text = "5"
        f.Button1.PerformClick()
        ' Both snapshots come after the earlier click, so only the print clicks below are
        ' measured.
        Dim jobsBefore As Integer = Jobs()
        Dim before = Pdfs()

        ' The handler is armed first because PerformClick stays inside the modal print dialog
        ' until it closes.
        WhenOpened(Sub(d) Press(d, "Cancel"))
        f.btnPrint.PerformClick()
        Assert.Equal(jobsBefore, Jobs())

        WhenOpened(Sub(d) Press(d, "OK"))
        f.btnPrint.PerformClick()
        Assert.Equal(jobsBefore + 1, Jobs())
        Dim pdf = NextPdf(before)
        Assert.Equal(1, pdf.Item1)
        ' Each amount appears with an "ml" suffix, so the label text plus "ml" must be found.
        For Each expected In {"berry.rec", "Strawberry", "Vanilla", f.lbNic_ml.Text & "ml", f.lbFlavor1_ml.Text & "ml", f.lbFlavor8_ml.Text & "ml", f.lbPG_ml.Text & "ml"}
            Assert.Contains(expected, pdf.Item2)
        Next
    End Sub

    <Fact>
    Public Sub PrintFormPrintsTheWindowOnOnePage()
        Dim f = StartMain()
        Dim before = Pdfs()
        WhenOpened(Sub(d) Press(d, "OK"))
        f.btnPrintForm.PerformClick()
        Assert.Equal(1, NextPdf(before).Item1)
    End Sub

End Class
