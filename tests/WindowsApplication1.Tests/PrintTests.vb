''' <summary>
''' Prints a 20 x 10 black image through each of the form's print buttons and checks where it lands
''' on the page. Print notes the PDFs already in the output folder, clicks, then polls for a new
''' one. BlackArea renders that PDF with pdftoppm at 100 dpi, so one pixel is a hundredth of an
''' inch, and finds the box of dark pixels. AssertArea first requires that no message was shown,
''' then compares that box with the expected one within 2 units.
''' </summary>
Public Class PrintTests

    ' Where the CUPS-PDF queue PDF (stubs/pdf-printer.sh) puts each job.
    Private Shared ReadOnly Printouts As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")

    ''' <summary>
    ''' Returns an empty list when the queue has not yet created its folder.
    ''' </summary>
    Private Shared Function PrintedFiles() As List(Of String)
        If Not System.IO.Directory.Exists(Printouts) Then Return New List(Of String)
        Return System.IO.Directory.GetFiles(Printouts, "*.pdf").ToList()
    End Function

    ' Clicks button on a form showing a 20 x 10 black image, answering a print dialog with answer;
    ' returns the message shown and the bounds of the black area of the one page printed, in
    ' hundredths of an inch (Nothing when no page comes within 30 seconds), and the page's size.
    Private Shared Function Print(ByVal form As Form1, ByVal button As Button, Optional ByVal answer As Action(Of Form) = Nothing) As Tuple(Of String, Rectangle?, Size)
        ' Only PDFs that appear after this snapshot count as the job's page.
        Dim before As List(Of String) = PrintedFiles()
        Dim message As String = ClickForMessage(button, answer)
        ' A page is expected when no message appears, so the wait is long; after a message, a
        ' shorter wait still catches a page that was printed anyway.
        Dim deadline As Date = Now.AddSeconds(If(message Is Nothing, 30, 5))
        Do While Now < deadline
            For Each file As String In PrintedFiles().Except(before)
                Dim page As Size
                Dim area As Rectangle? = BlackArea(file, page)
                ' A file that pdftoppm cannot render yet yields Nothing and is tried again on the
                ' next pass.
                If area.HasValue Then Return Tuple.Create(message, area, page)
            Next
            Threading.Thread.Sleep(500)
        Loop
        Return Tuple.Create(message, CType(Nothing, Rectangle?), Size.Empty)
    End Function

    ' Renders the PDF's page at 100 dpi with pdftoppm; the bounds of its dark pixels and its size.
    Private Shared Function BlackArea(ByVal pdf As String, ByRef page As Size) As Rectangle?
        Dim prefix As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        ' -singlefile writes one page to prefix.pgm, and -gray gives one byte per pixel.
        Using render As Process = Process.Start(New ProcessStartInfo("pdftoppm", "-r 100 -gray -singlefile """ & pdf & """ " & prefix) With {.UseShellExecute = False})
            render.WaitForExit()
            If render.ExitCode <> 0 Then Return Nothing
        End Using
        Dim bytes() As Byte = System.IO.File.ReadAllBytes(prefix & ".pgm")
        ' The PGM header starts with the magic word, the width and the height, separated by spaces
        ' or newlines; 40 bytes are enough to cover them.
        Dim header() As String = System.Text.Encoding.ASCII.GetString(bytes, 0, 40).Split({" "c, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Dim width As Integer = CInt(header(1)), height As Integer = CInt(header(2))
        page = New Size(width, height)
        ' The pixels are the last width × height bytes, so the header's exact length never needs
        ' parsing.
        Dim start As Integer = bytes.Length - width * height
        Dim left As Integer = width, top As Integer = height, right As Integer = -1, bottom As Integer = -1
        For y As Integer = 0 To height - 1
            For x As Integer = 0 To width - 1
                ' Any grey value below 128 counts as dark.
                If bytes(start + y * width + x) < 128 Then
                    left = Math.Min(left, x) : right = Math.Max(right, x)
                    top = Math.Min(top, y) : bottom = Math.Max(bottom, y)
                End If
            Next
        Next
        ' For example, dark columns 100 to 249 give left 100 and width 249 - 100 + 1 = 150.
        Return New Rectangle(left, top, right - left + 1, bottom - top + 1)
    End Function

    ' Empty expected stands for the image fitted to the margins: an inch each side, keeping its aspect.
    Private Shared Sub AssertArea(ByVal expected As Rectangle, ByVal printed As Tuple(Of String, Rectangle?, Size))
        Assert.Null(printed.Item1)
        Assert.True(printed.Item2.HasValue, "no page printed")
        Dim area As Rectangle = printed.Item2.Value
        If expected.IsEmpty Then
            ' The margins take 200 hundredths from each side, and the 2:1 image is limited by
            ' width or by twice the free height. On an 850 x 1100 page that is min(650, 1800) =
            ' 650 wide and 325 high.
            Dim width As Integer = Math.Min(printed.Item3.Width - 200, (printed.Item3.Height - 200) * 2)
            expected = New Rectangle(100, 100, width, width \ 2)
        End If
        Assert.True(Math.Abs(area.Left - expected.Left) <= 2 AndAlso Math.Abs(area.Top - expected.Top) <= 2 AndAlso Math.Abs(area.Width - expected.Width) <= 2 AndAlso Math.Abs(area.Height - expected.Height) <= 2, expected.ToString() & " printed as " & area.ToString())
    End Sub

    Private Shared Function OpenForPrinting() As Form1
        Dim form As Form1 = OpenWithImage(20, 10, Color.Black)
        ' The by-size buttons print at this typed size, which the tests expect as a 150 x 60 box
        ' inside the one-inch margin.
        form.txtWidth.Text = "150"
        form.txtHeight.Text = "60"
        Return form
    End Function

    <Fact>
    Public Sub ToDefaultPrinterFitsTheMarginsAndBySizeTakesTheTypedSize()
        Using form As Form1 = OpenForPrinting()
            AssertArea(Rectangle.Empty, Print(form, form.cmdDefaultPrinter))
            AssertArea(New Rectangle(100, 100, 150, 60), Print(form, form.cmdDefaultPrinterBySize))
        End Using
    End Sub

    <Fact>
    Public Sub ToSelectedPrinterPrintsOnTheNamedQueue()
        Using form As Form1 = OpenForPrinting()
            ' This name matches the PDF queue that the output folder belongs to.
            form.txtPrinterName.Text = "PDF"
            AssertArea(Rectangle.Empty, Print(form, form.cmdSelectPrinter))
            AssertArea(New Rectangle(100, 100, 150, 60), Print(form, form.cmdSelectPrinterBySize))
        End Using
    End Sub

    <Fact>
    Public Sub DisplayPrintDialogPrintsWhenAcceptedOnly()
        Using form As Form1 = OpenForPrinting()
            AssertArea(Rectangle.Empty, Print(form, form.cmdPrint, Sub(dialog) Accept(dialog)))
            AssertArea(New Rectangle(100, 100, 150, 60), Print(form, form.cmdPrintBySize, Sub(dialog) Accept(dialog)))
            ' Closing the dialog without accepting it must show a not-printed message and produce
            ' no page.
            Dim cancelled = Print(form, form.cmdPrint, Sub(dialog) dialog.Close())
            Assert.Contains("not printed", cancelled.Item1)
            Assert.False(cancelled.Item2.HasValue)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingPrinterOrPrinterNameOrABadSizeGivesAMessageAndNoPage()
        Using form As Form1 = OpenForPrinting()
            ' The printer name is still empty here, so the message names the Printer Name box.
            Assert.Contains("Printer Name", Print(form, form.cmdSelectPrinter).Item1)
            form.txtPrinterName.Text = "NoSuchPrinter"
            Dim missing = Print(form, form.cmdSelectPrinter)
            Assert.Contains("not printed", missing.Item1)
            Assert.False(missing.Item2.HasValue)
            form.txtWidth.Text = "0"
            ' A width of 0 is refused before printing, with a message naming Width.
            Assert.Contains("Width", Print(form, form.cmdDefaultPrinterBySize).Item1)
        End Using
    End Sub

End Class
