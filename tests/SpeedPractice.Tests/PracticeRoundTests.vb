''' <summary>
''' Plays whole integer rounds through Form1's buttons and checks the scores, times, messages and
''' fonts it shows. The Answer helper works each expected result out of the operand text on screen,
''' so the tests never need the random draws. Begin, Click and Tagged come from Drive, and Click
''' returns the captions of any dialogs a click opens. The last test checks the zF number formatting
''' directly.
''' </summary>
Public Class PracticeRoundTests
    ''' <summary>
    ''' The array order matches opIndex: 0 adds, 1 subtracts, 2 multiplies and 3 divides. For
    ''' example, top 21 and bottom 3 with operation 3 give 7.
    ''' </summary>
    Private Shared Function Answer(form As Form1, k As Integer, operation As Integer) As Double
        Dim top As Double = CDbl(Tagged(form, 10 + k).Text)
        Dim bot As Double = CDbl(Tagged(form, 20 + k).Text)
        Return {top + bot, top - bot, top * bot, top / bot}(operation)
    End Function

    <Fact>
    Public Sub WindowOpensWithItsDefaults()
        Using form As Form1 = Open()
            Assert.Equal(" Addition (+)", form.cboOperation.Text)
            Assert.Equal(" 20 Problems", form.cboProblems.Text)
            Assert.True(form.radIntegers.Checked)
            Assert.Equal("Enter Value", form.txtMin.Text)
            Assert.Equal("Enter Value", form.txtMax.Text)
            Assert.Contains("Check Answers", form.Label52.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BeginShowsTenProblemsInTheRange()
        Using form As Form1 = Open()
            Assert.Empty(Begin(form, 0, "3", "9"))
            For k As Integer = 0 To 9
                Assert.InRange(CInt(Tagged(form, 10 + k).Text), 3, 9)
                Assert.InRange(CInt(Tagged(form, 20 + k).Text), 3, 9)
                Assert.True(Tagged(form, 30 + k).Visible)
                Assert.Equal("", Tagged(form, 30 + k).Text)
                Assert.False(Tagged(form, 40 + k).Visible)
            Next
            Assert.All(form.pnlProblems.Controls.Cast(Of Control)().Where(Function(c) CStr(c.Tag) = "50"),
                       Sub(sign) Assert.Equal("+", sign.Text))
            ' One-character operands fall into the first font branch of FillProblems, and the test
            ' expects that font to be 14.25 points.
            Assert.Equal(14.25F, Tagged(form, 10).Font.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CheckAnswersScoresTheSetAndShowsTheTime()
        Using form As Form1 = Open()
            Begin(form, 0, "3", "9")
            ' Box 30 holds the right sum, 31 is off by one, 32 cannot be parsed and 33 to 39 stay
            ' blank. That gives 1 right and 9 wrong, which is 10.0 %, with 20 - 10 = 10 problems
            ' left.
            Tagged(form, 30).Text = Answer(form, 0, 0).ToString()
            Tagged(form, 31).Text = (Answer(form, 1, 0) + 1).ToString()
            Tagged(form, 32).Text = "abc"
            Click(form, form.btnCheckAnswers)

            Assert.Equal(Drawing.Color.LightGreen, Tagged(form, 30).BackColor)
            Assert.False(Tagged(form, 40).Visible)
            For k As Integer = 1 To 9
                Assert.Equal(Drawing.Color.Pink, Tagged(form, 30 + k).BackColor)
                Assert.True(Tagged(form, 40 + k).Visible)
                Assert.Equal(Answer(form, k, 0).ToString(), Tagged(form, 40 + k).Text)
            Next
            For Each box As TextBox In {form.txtAttempted_10, form.txtAttempted}
                Assert.Equal("10", box.Text)
            Next
            Assert.Equal({"1", "9", "10.0 %"}, {form.txtCorrect_10.Text, form.txtIncorrect_10.Text, form.txtPercentCorrect_10.Text})
            Assert.Equal({"1", "9", "10.0 %"}, {form.txtCorrect.Text, form.txtIncorrect.Text, form.txtPercentCorrect.Text})
            Assert.Matches("^\d+ seconds$", form.txtTime.Text)
            Assert.Equal("You have 10 problems left.", form.txtResults.Text)
            Assert.True(form.btnContinue.Visible)
            Assert.False(form.btnCheckAnswers.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ContinueBringsTheNextSetUntilTheExerciseIsComplete()
        Using form As Form1 = Open()
            Begin(form, 0, "3", "9")
            ' Seventy-five seconds exceed 60, so 75 \ 60 = 1 gives the singular "1 minute" and 75
            ' Mod 60 gives 15 seconds.
            Elapse(75)
            Click(form, form.btnCheckAnswers)
            Assert.Equal("1 minute, 15 seconds", form.txtTime.Text)

            Click(form, form.btnContinue)
            Assert.True(form.btnCheckAnswers.Visible)
            Assert.False(form.btnContinue.Visible)
            For k As Integer = 0 To 9
                Assert.InRange(CInt(Tagged(form, 10 + k).Text), 3, 9)
                Assert.True(Tagged(form, 30 + k).Visible)
                Assert.False(Tagged(form, 40 + k).Visible)
            Next
            Elapse(20)
            Click(form, form.btnCheckAnswers)
            ' The time is cumulative: 75 + 20 = 95 seconds, which shows as 1 minute and 35
            ' seconds. Twenty attempts reach the default of 20 problems, so the exercise is
            ' complete.
            Assert.Equal("1 minute, 35 seconds", form.txtTime.Text)
            Assert.Equal("20", form.txtAttempted.Text)
            Assert.Equal("10", form.txtAttempted_10.Text)
            Assert.Equal("You have completed this exercise. Your results are shown above.", form.txtResults.Text)
            Assert.False(form.btnContinue.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ResetBringsTheDefaultsBackAndClearsTheResults()
        Using form As Form1 = Open()
            form.cboProblems.SelectedIndex = 4
            ' Operands from this wide range can run to eight characters, such as -1000000, which
            ' is more than the six allowed for the 14.25-point font.
            Begin(form, 2, "-1000000", "1000000")
            Assert.NotEqual(14.25F, Tagged(form, 10).Font.Size)
            Click(form, form.btnCheckAnswers)

            Click(form, form.btnReset)
            Assert.Equal(0, form.cboOperation.SelectedIndex)
            Assert.Equal(1, form.cboProblems.SelectedIndex)
            Assert.Equal("Enter Value", form.txtMin.Text)
            Assert.Equal("Enter Value", form.txtMax.Text)
            For Each box As TextBox In {form.txtAttempted, form.txtCorrect, form.txtIncorrect, form.txtPercentCorrect, form.txtTime,
                                        form.txtAttempted_10, form.txtCorrect_10, form.txtIncorrect_10, form.txtPercentCorrect_10}
                Assert.Equal("", box.Text)
            Next
            Assert.False(form.txtResults.Visible)
            For k As Integer = 0 To 9
                Assert.Equal("", Tagged(form, 10 + k).Text)
                Assert.False(Tagged(form, 30 + k).Visible)
                Assert.Equal(14.25F, Tagged(form, 10 + k).Font.Size)
                Assert.Equal(14.25F, Tagged(form, 30 + k).Font.Size)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BeginReadsTheRangeOrSaysWhatIsWrong()
        Using form As Form1 = Open()
            ' A minimum starting with "E", like the placeholder, or an empty maximum is reported
            ' as missing, and no problems are drawn.
            Assert.Equal({"Missing parameter"}, Begin(form, 0, "Enter Value", "9"))
            Assert.Equal({"Missing parameter"}, Begin(form, 0, "3", ""))
            Assert.Equal("", Tagged(form, 10).Text)
            Assert.False(Tagged(form, 30).Visible)

            ' Int64.Parse rejects both "x" and "2.5", so ReadInteger throws and the parameter is
            ' reported as invalid.
            Assert.Equal({"Invalid parameter"}, Begin(form, 0, "3", "x"))
            Assert.Equal({"Invalid parameter"}, Begin(form, 0, "2.5", "9"))
            Assert.Equal("", Tagged(form, 10).Text)

            ' ReadMinMax swaps a minimum that is larger than the maximum, so 9 to 3 still draws
            ' from 3 to 9 without a dialog.
            Assert.Empty(Begin(form, 0, "9", "3"))
            For k As Integer = 0 To 9
                Assert.InRange(CInt(Tagged(form, 10 + k).Text), 3, 9)
                Assert.InRange(CInt(Tagged(form, 20 + k).Text), 3, 9)
            Next

            ' After Enter is typed into the operation combo box, Begin is expected to raise no
            ' dialog and to keep addition.
            TypeKey(form.cboOperation, ControlChars.Cr)
            Assert.Empty(Click(form, form.btnBegin))
            Assert.Equal("+", form.lblOp1.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(1, "-")>
    <InlineData(2, "x")>
    <InlineData(3, ChrW(&HF7))>
    Public Sub EachOperationIsScoredByItsOwnRule(operation As Integer, sign As String)
        Using form As Form1 = Open()
            Begin(form, operation, "-6", "6")
            Assert.Equal(sign, form.lblOp1.Text)
            For k As Integer = 0 To 9
                Tagged(form, 30 + k).Text = Answer(form, k, operation).ToString()
                ' The range -6 to 6 contains 0, so division relies on FillProblems redrawing a
                ' zero divisor. Because the dividend is the product of two integers, the quotient
                ' is whole, for example -12 / 3 = -4.
                If operation = 3 Then
                    Assert.NotEqual(0, CInt(Tagged(form, 20 + k).Text))
                    Assert.Equal(Math.Round(Answer(form, k, 3)), Answer(form, k, 3))
                End If
            Next
            ' Only the last entry is wrong, so the score is 9 right and 1 wrong, and box 49
            ' reveals the answer.
            Tagged(form, 39).Text = (Answer(form, 9, operation) + 1).ToString()
            Click(form, form.btnCheckAnswers)
            Assert.Equal({"9", "1"}, {form.txtCorrect.Text, form.txtIncorrect.Text})
            Assert.Equal(Answer(form, 9, operation).ToString(), Tagged(form, 49).Text)
        End Using
    End Sub

    <Fact>
    Public Sub NumbersAreWrittenWithTheirDecimalPlaces()
        ' These strings assume a culture whose decimal separator is a point. RF0 leaves "0"
        ' unchanged, because no separator follows the zero.
        Assert.Equal("2.50", zF.RF(2.5, 2))
        Assert.Equal("-3", zF.RF(-3.2, 0))
        Assert.Equal(".5", zF.RF0(0.5, 1))
        Assert.Equal("-.25", zF.RF0(-0.25, 2))
        Assert.Equal("0", zF.RF0(0, 0))
        Assert.Equal("1.5", zF.RF0(1.5, 1))
    End Sub
End Class
