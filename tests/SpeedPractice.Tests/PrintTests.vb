Imports System.Drawing.Printing

Public Class PrintTests
    ''' <summary>
    ''' The printing test looks in this folder for a file that was not there before the print click.
    ''' </summary>
    Private Shared ReadOnly pdfFolder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' Opens the form, starts a round and clicks Check Answers, so every print test starts from a
    ''' form whose answers have been checked.
    ''' </summary>
    Private Shared Function Checked() As Form1
        Dim form As Form1 = Open()
        Begin(form, 0, "3", "9")
        Click(form, form.btnCheckAnswers)
        Return form
    End Function

    ''' <summary>
    ''' A PreviewPrintController makes Print() draw into in-memory page images instead of sending
    ''' output to a printer; Single() throws unless exactly one page was produced.
    ''' </summary>
    Private Shared Function PreviewPage(document As PrintDocument) As Bitmap
        Dim controller As New PreviewPrintController
        document.PrintController = controller
        document.Print()
        Return CType(controller.GetPreviewPageInfo().Single().Image, Bitmap)
    End Function

    <Fact>
    Public Sub PrintSendsOnePageToThePrinter()
        Using form As Form1 = Checked()
            ' Existing files are noted first so that only a new file counts; if the folder is
            ' missing, the list is empty.
            Dim before As String() = If(IO.Directory.Exists(pdfFolder), IO.Directory.GetFiles(pdfFolder), {})
            Assert.Empty(Click(form, form.btnPrint))
            Dim printed As String = Nothing
            ' Polls every 100 ms for up to 150 tries, about 15 seconds, and stops at the first new
            ' file.
            For wait As Integer = 1 To 150
                Threading.Thread.Sleep(100)
                If IO.Directory.Exists(pdfFolder) Then printed = IO.Directory.GetFiles(pdfFolder).Except(before).FirstOrDefault()
                If printed IsNot Nothing Then Exit For
            Next
            Assert.NotNull(printed)
            ' The short pause gives the writer time to finish the file before it is read.
            Threading.Thread.Sleep(500)
            ' Code page 28591 (Latin-1) maps each byte to one character, so the binary PDF can be
            ' searched as text; "/Count 1" is the page count in the PDF page tree.
            Assert.Contains("/Count 1", IO.File.ReadAllText(printed, Text.Encoding.GetEncoding(28591)))
        End Using
    End Sub

    <Fact>
    Public Sub PrintOptionsTurnThePageAndSetItsMarginsForThePreview()
        Using form As Form1 = Checked()
            Dim captions As List(Of String) = Click(form, form.btnPrintOptions,
                Sub(dialog)
                    If dialog.Text = "Page Setup" Then
                        CType(dialog.Controls.Find("radio_landscape", True)(0), RadioButton).Checked = True
                        For Each side As String In {"left", "right", "top", "bottom"}
                            ' 25.4 mm is one inch, which is why each margin is expected to read
                            ' 1.0 below.
                            dialog.Controls.Find("textbox_" & side, True)(0).Text = "25.4"
                        Next
                        Press(dialog, "OK")
                    Else
                        Press(dialog, "No")
                    End If
                End Sub)
            Assert.Equal({"Page Setup", "Print Options"}, captions)
            Assert.Equal(2S, Form1.printOrientation)
            Assert.Equal(2S, Form1.printDevice)
            Assert.Equal({1.0F, 1.0F, 1.0F, 1.0F}, {Form1.marginLeft, Form1.marginRight, Form1.marginTop, Form1.marginBottom})

            Dim page As Bitmap = Nothing
            Click(form, form.btnPrint,
                Sub(dialog)
                    page = PreviewPage(CType(dialog, PrintPreviewDialog).Document)
                    dialog.Close()
                End Sub)
            Assert.True(page.Width > page.Height)
            Dim white As Integer = Color.White.ToArgb()
            ' The 101 and 99 pixel limits assume a one-inch margin covers about 100 pixels of the
            ' preview image.
            Assert.NotEqual(white, page.GetPixel(101, 101).ToArgb())
            Assert.NotEqual(white, page.GetPixel(101, page.Height - 101).ToArgb())
            ' Every third pixel is sampled to keep the scan short.
            For x As Integer = 0 To page.Width - 1 Step 3
                For y As Integer = 0 To page.Height - 1 Step 3
                    If x < 99 Or y < 99 Or x > page.Width - 99 Or y > page.Height - 99 Then
                        Assert.Equal(white, page.GetPixel(x, y).ToArgb())
                    End If
                Next
            Next
            page.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CancelInThePageSetupKeepsEverySetting()
        Using form As Form1 = Open()
            Dim captions As List(Of String) = Click(form, form.btnPrintOptions,
                Sub(dialog)
                    CType(dialog.Controls.Find("radio_landscape", True)(0), RadioButton).Checked = True
                    dialog.Controls.Find("textbox_left", True)(0).Text = "25.4"
                    Press(dialog, "Cancel")
                End Sub)
            Assert.Equal({"Page Setup"}, captions)
            ' Cancel must discard the landscape choice and the edited margin.
            Assert.Equal({1S, 1S}, {Form1.printOrientation, Form1.printDevice})
            Assert.Equal({0.2F, 0.2F, Form1.DEFAULT_MARGIN_TOP, 0.2F}, {Form1.marginLeft, Form1.marginRight, Form1.marginTop, Form1.marginBottom})
        End Using
    End Sub
End Class
