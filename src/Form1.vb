' Runs a timed arithmetic drill: the user picks an operation, a problem count, integer or decimal
' values and a range, and Begin fills the problem panel and starts the clock. Shared fields carry
' the settings, scores and print options from one event handler to the next. Begin resets the
' controls, fonts and score before it reads the user's choices, and it starts the clock only after
' any modal advice box has closed. Panel controls are found by their numeric Tag, not by name.
' Printing copies the form from the screen into a bitmap, then prints it or previews it, scaled to
' fit the margins chosen in Print Options.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnCheckAnswers As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents pnlProblems As System.Windows.Forms.Panel
    Friend WithEvents cboProblems As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cboOperation As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents btnBegin As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents radIntegers As System.Windows.Forms.RadioButton
    Friend WithEvents lblDecimals As System.Windows.Forms.Label
    Friend WithEvents radDecimals As System.Windows.Forms.RadioButton
    Friend WithEvents cbo_NumberDecimals As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txttest As System.Windows.Forms.TextBox

    Private Shared nSeconds As Long
    Private Shared iBegin As Long
    Private Shared opIndex As Int16
    Private Shared numProblems As Int16
    ''' <summary>
    ''' Decimal places for the current exercise: 0 for integers, otherwise 1 to 5, set again on each
    ''' Begin.
    ''' </summary>
    Private Shared nDec As Int16 = 0
    ''' <summary>
    ''' A positive value after ReadMinMax or FillProblems stops Begin before the panel is shown or
    ''' the clock starts.
    ''' </summary>
    Private Shared iError As Int16
    ''' <summary>
    ''' Above 0, Begin shows txttest and writes the chosen decimal count into it.
    ''' </summary>
    Private Shared iDebug As Int16 = 0
    Private Shared iEnd As Long
    Private Shared iTime As Long
    Private Shared nMinutes As Long
    Private Shared minValue As Int64
    Private Shared maxValue As Int64
    Private Shared randValue1 As Double
    Private Shared randValue2 As Double
    Private Shared numAttempted As Int16
    Private Shared numCorrect As Int16
    Private Shared numIncorrect As Int16
    Private Shared numAttempted_10 As Int16
    Private Shared numCorrect_10 As Int16
    Private Shared numIncorrect_10 As Int16
    Private Shared pctCorrect As Single
    Private Shared pctCorrect_10 As Single

    ''' <summary>
    ''' Top margin in inches that Load restores; Load sets the other three margins to 0.2.
    ''' </summary>
    Public Const DEFAULT_MARGIN_TOP As Single = 0.3

    ''' <summary>
    ''' A value of 1 prints straight to the printer and 2 opens a preview; printOrientation uses 1
    ''' for portrait and 2 for landscape.
    ''' </summary>
    Public Shared printDevice As Int16
    Public Shared printOrientation As Int16
    ''' <summary>
    ''' Margins are kept in inches here, converted to hundredths by SetPageSettings and back to
    ''' inches by Print Options.
    ''' </summary>
    Public Shared marginLeft As Single
    Public Shared marginRight As Single
    Public Shared marginTop As Single
    Public Shared marginBottom As Single
    ''' <summary>
    ''' Because the shared field is declared WithEvents, each new PrintDocument assigned to it is
    ''' wired to printDoc_PrintPage, so SetPageSettings can replace it on every call.
    ''' </summary>
    Private Shared WithEvents printDoc As PrintDocument
    ''' <summary>
    ''' Screen snapshot taken by Print and drawn by the PrintPage handler.
    ''' </summary>
    Private Shared printImage As Bitmap

    ''' <summary>
    ''' Each sign is parsed from a hexadecimal code point when the class loads; the string from
    ''' ConvertFromUtf32 is narrowed to its first character.
    ''' </summary>
    Public Shared multSign As Char = Char.ConvertFromUtf32(Int32.Parse("2219", Globalization.NumberStyles.HexNumber))
    Public Shared divideSign As Char = Char.ConvertFromUtf32(Int32.Parse("00F7", Globalization.NumberStyles.HexNumber))
    Public Shared sqRootSign As Char = Char.ConvertFromUtf32(Int32.Parse("221A", Globalization.NumberStyles.HexNumber))
    Public Shared cubeRootSign As Char = Char.ConvertFromUtf32(Int32.Parse("221B", Globalization.NumberStyles.HexNumber))
    Public Shared fourthRootSign As Char = Char.ConvertFromUtf32(Int32.Parse("221C", Globalization.NumberStyles.HexNumber))

    ''' <summary>
    ''' A bound of (9) gives ten slots, indices 0 through 9.
    ''' </summary>
    Private Shared topNum(9) As Double
    Private Shared botNum(9) As Double
    Private Shared answerCorrect(9) As Double
    Private Shared answerEntered(9) As Double

    ''' <summary>
    ''' Indexed by opIndex in the same order as cboOperation; Load replaces index 3 with divideSign.
    ''' </summary>
    Private Shared opSigns() As String = {"+", "-", "x", "/"}
    Private Shared wrongColor As System.Drawing.Color = Drawing.Color.Pink
    Private Shared rightColor As System.Drawing.Color = Drawing.Color.LightGreen
    ''' <summary>
    ''' Background that Begin restores on the controls tagged 30 to 49.
    ''' </summary>
    Private Shared resetColor As System.Drawing.Color = Drawing.Color.White

    ''' <summary>
    ''' Shared fonts are created once and reused; ResetFonts applies the 14.25 point one.
    ''' </summary>
    Private Shared Output_Font8 As New Font("SanSerif", 8.25, FontStyle.Regular)
    Private Shared Output_Font10 As New Font("SanSerif", 9.75, FontStyle.Regular)
    Private Shared Output_Font12 As New Font("SanSerif", 12.0, FontStyle.Regular)
    Private Shared Output_Font14 As New Font("SanSerif", 14.25, FontStyle.Regular)

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        printDevice = 1
        printOrientation = 1
        marginLeft = 0.2
        marginRight = 0.2
        marginTop = DEFAULT_MARGIN_TOP
        marginBottom = 0.2


        ' The order of these four items must match opSigns and the checks in Begin, where index 2
        ' is multiplication and 3 is division.
        cboOperation.Items.Clear()
        cboOperation.Items.Add(" Addition (+)")
        cboOperation.Items.Add(" Subtraction (-)")
        cboOperation.Items.Add(" Multiplication (x)")
        cboOperation.Items.Add(" Division (" & divideSign & ")")
        cboOperation.EndUpdate()
        ' The division problems then show the same sign as the list entry.
        opSigns(3) = divideSign

        ' Item index i becomes (i + 1) * 10 problems in Begin.
        cboProblems.Items.Clear()
        cboProblems.Items.Add(" 10 Problems")
        cboProblems.Items.Add(" 20 Problems")
        cboProblems.Items.Add(" 30 Problems")
        cboProblems.Items.Add(" 40 Problems")
        cboProblems.Items.Add(" 50 Problems")
        cboProblems.Items.Add(" 60 Problems")
        cboProblems.Items.Add(" 70 Problems")
        cboProblems.Items.Add(" 80 Problems")
        cboProblems.Items.Add(" 90 Problems")
        cboProblems.Items.Add("100 Problems")
        cboProblems.EndUpdate()

        ' Index 0 is Random, and index n for n from 1 to 5 means n places, so Begin can use
        ' SelectedIndex directly as the count.
        cbo_NumberDecimals.Items.Clear()
        cbo_NumberDecimals.Items.Add(" Random")
        For i As Int16 = 1 To 5
            cbo_NumberDecimals.Items.Add("      " & i)
        Next
        cbo_NumberDecimals.EndUpdate()
        Reset()
        ResetScore()

        btnCloseForm.Select()
    End Sub
    Private Sub btnBegin_Click(sender As System.Object, e As System.EventArgs) Handles btnBegin.Click
        ' A new Random is seeded from the clock on each click; here it only draws the random
        ' decimal count.
        Dim objR As New Random()

        If iDebug > 0 Then
            txttest.Show()
            txttest.Text = ""

        End If
        ' Clearing first means a repeated Begin starts from a blank panel and a zero score.
        ResetControls()
        ResetFonts()
        ResetScore()


        opIndex = cboOperation.SelectedIndex
        ' For example, "30 Problems" is index 2, giving (2 + 1) * 10 = 30.
        numProblems = (cboProblems.SelectedIndex + 1) * 10
        If radIntegers.Checked Then
            nDec = 0
        Else
            If cbo_NumberDecimals.SelectedIndex = 0 Then
                ' Next(5) returns 0 to 4, so nDec is 1 to 5; writing it back shows the drawn
                ' count, for example a draw of 2 gives nDec 3 and selects "      3".
                nDec = objR.Next(5) + 1
                cbo_NumberDecimals.SelectedIndex = nDec
            Else
                nDec = cbo_NumberDecimals.SelectedIndex

            End If
        End If

        If iDebug > 0 Then
            txttest.Text &= "Number of Decimals = " & nDec

        End If
        'Read the min and max values for this exercise
        ReadMinMax()

        ' A positive iError from ReadMinMax leaves the panel unfilled and the clock stopped.
        If iError > 0 Then
            'No sense in going any further
        Else
            FillProblems()

            If iError > 0 Then
                ' When filling fails, focus moves to Reset so the user can start over.
                btnReset.Select()
            Else
                'Show the operation sign on the problems
                For Each ctl As Control In pnlProblems.Controls
                    ' Tag holds an Object, so it is compared with 50 as a number at run time; Tag
                    ' 50 marks the controls that show the operation sign.
                    If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag = 50 Then
                        ctl.Text = opSigns(opIndex)
                        ctl.Show()
                    End If
                Next
                'Initialize the remaining problems on the form
                For i As Int16 = 30 To 49
                    ' Each control tagged 30 to 49 gets a blank text and background; only 30 to 39
                    ' are made visible here, while 40 to 49 keep their current visibility.
                    For Each ctl As Control In pnlProblems.Controls
                        If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag = i Then
                            ctl.BackColor = resetColor
                            ctl.Text = ""
                            If i < 40 Or i = 50 Then
                                ctl.Show()
                            End If
                        End If
                    Next
                Next

                'Alert the user for operations with decimals along with specific things
                'to watch when working with multiplication and division
                If opIndex = 2 And nDec > 0 Then
                    ' Advice appears only for multiplication or division with decimals; integer
                    ' work and addition or subtraction go straight to timing.
                    MessageBox.Show("For multiplication exercises, provide the exact answer.  Do not round your " _
                                                                 & "answer.  Timing will begin when you click on the ""Okay"" button", "Multiplication", _
                                                                 MessageBoxButtons.OK, _
                                                                 MessageBoxIcon.Asterisk)

                ElseIf opIndex = 3 And nDec = 1 Then
                    ' This branch must come before the general one, because nDec = 1 also
                    ' satisfies nDec > 0; it gives the singular wording.
                    MessageBox.Show("For division exercises, provide the answer to at least 1 decimal place.  " & _
                                                                 "Timing will begin when you click on the ""Okay"" button" _
                                                                 , "Division", _
                                                                 MessageBoxButtons.OK, _
                                                                 MessageBoxIcon.Asterisk)


                ElseIf opIndex = 3 And nDec > 0 Then
                    MessageBox.Show("For division exercises, provide the answer to at least " & nDec & " decimal places.  " & _
                                                                 "Timing will begin when you click on the ""Okay"" button" _
                                                                 , "Division", _
                                                                 MessageBoxButtons.OK, _
                                                                 MessageBoxIcon.Asterisk)


                End If


                'Start the time
                btnCheckAnswers.Enabled = True
                ' MessageBox.Show is modal, so the start mark below is taken only after Okay is
                ' clicked, as the messages promise.
                nSeconds = 0
                iBegin = zF.iNow()
                btnCloseForm.Select()
            End If
        End If

    End Sub
    ''' <summary>
    ''' The decimal-count picker is visible only while Decimals is chosen.
    ''' </summary>
    Private Sub radDecimals_Click(sender As System.Object, e As System.EventArgs) Handles radDecimals.Click
        lblDecimals.Show()
        cbo_NumberDecimals.Show()
    End Sub
    Private Sub radIntegers_Click(sender As System.Object, e As System.EventArgs) Handles radIntegers.Click
        lblDecimals.Hide()
        cbo_NumberDecimals.Hide()
    End Sub
    Private Sub btnCloseForm_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseForm.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' The picture comes from the screen, because Mono's DrawToBitmap leaves the child controls out.
        printImage = New Bitmap(ClientSize.Width, ClientSize.Height)
        ' CopyFromScreen copies what is on screen over the client area, so anything covering the
        ' window ends up in the picture.
        Using g As Graphics = Graphics.FromImage(printImage)
            g.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        End Using
        ' The document is rebuilt from the saved orientation and margins before each print or
        ' preview.
        SetPageSettings()
        If printDevice = 1 Then
            printDoc.Print()
        Else
            ' Mono's preview draws every page upright, so a landscape page is shown on turned paper.
            With printDoc.DefaultPageSettings
                If .Landscape Then
                    ' For example, paper 850 wide and 1100 high becomes 1100 by 850 in portrait,
                    ' so the preview shows the wide page.
                    .PaperSize = New PaperSize(.PaperSize.PaperName, .PaperSize.Height, .PaperSize.Width)
                    .Landscape = False
                End If
            End With
            Dim preview As New PrintPreviewDialog
            preview.Document = printDoc
            preview.ShowDialog()
        End If
    End Sub
    Private Sub btnPrintOptions_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintOptions.Click
        ' A fresh document lets the dialog open with the current saved orientation and margins.
        SetPageSettings()
        Dim pageSetup As New PageSetupDialog
        pageSetup.PageSettings = printDoc.DefaultPageSettings
        If pageSetup.ShowDialog() = DialogResult.OK Then
            ' The saved settings change only on OK; Cancel keeps the previous ones.
            printOrientation = If(pageSetup.PageSettings.Landscape, 2, 1)
            ' The dialog gives hundredths of an inch, so a margin of 20 is stored as 0.2.
            marginLeft = pageSetup.PageSettings.Margins.Left / 100
            marginRight = pageSetup.PageSettings.Margins.Right / 100
            marginTop = pageSetup.PageSettings.Margins.Top / 100
            marginBottom = pageSetup.PageSettings.Margins.Bottom / 100
            ' The print-or-preview choice is asked only after OK and is used by the next Print.
            If MessageBox.Show("Send the page straight to the printer?  Choose No to see it on the screen first.", "Print Options", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                printDevice = 1
            Else
                printDevice = 2
            End If
        End If
    End Sub
    ' The margins are kept in inches; a page measures them in hundredths of an inch.
    Private Sub SetPageSettings()
        ' Each call replaces the document, discarding settings made on the old one.
        printDoc = New PrintDocument
        printDoc.DefaultPageSettings.Landscape = (printOrientation = 2)
        ' The Margins arguments run left, right, top, bottom; 0.2 inches becomes 20.
        printDoc.DefaultPageSettings.Margins = New Margins(marginLeft * 100, marginRight * 100, marginTop * 100, marginBottom * 100)
    End Sub
    Private Shared Sub printDoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles printDoc.PrintPage
        ' The smaller ratio keeps the aspect and fits both sides, for example an 800 by 600 image
        ' in 780 by 1000 bounds gives min(0.975, 1.667) = 0.975, drawn 780 by 585.
        Dim scale As Single = Math.Min(e.MarginBounds.Width / printImage.Width, e.MarginBounds.Height / printImage.Height)
        ' HasMorePages is left false, so the job is a single page.
        e.Graphics.DrawImage(printImage, e.MarginBounds.X, e.MarginBounds.Y, printImage.Width * scale, printImage.Height * scale)
    End Sub
    ''' <summary>
    ''' Load and Begin both call this to zero both sets of counters, the percentages and the elapsed
    ''' seconds.
    ''' </summary>
    Private Sub ResetScore()
        numAttempted = 0
        numCorrect = 0
        numIncorrect = 0
        numAttempted_10 = 0
        numCorrect_10 = 0
        numIncorrect_10 = 0
        pctCorrect = 0
        pctCorrect_10 = 0
        nSeconds = 0
        ' Panel2's text boxes are the results of both columns and the time.
        For Each ctl As Control In Panel2.Controls
            If TypeOf ctl Is TextBox Then ctl.Text = ""
        Next
    End Sub
    Private Sub ResetFonts()
        For Each ctl As Control In pnlProblems.Controls
            ' Tags 10 through 50 inclusive mark the panel controls that are set back to the 14.25
            ' point font on each Begin.
            If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag >= 10 And ctl.Tag <= 50 Then
                ctl.Font = Output_Font14
            End If
        Next
    End Sub
End Class
