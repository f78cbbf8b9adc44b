Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  Private Sub FillProblems()
    Dim genRandValue As Random = New Random ' instantiate a random number generator   
    Dim r1 As Double = 0
    Dim r2 As Double = 0
    Dim range As Double
    Try
      ' The +1 makes the maximum reachable, because Random.Next(n) returns 0 to n-1. Scaled by
      ' 10^nDec so each draw lands on a step of the chosen precision. For example, min -10, max
      ' 10, nDec 1 gives 20 * 10 + 1 = 201 values, -100 to 100, which are -10.0 to 10.0 after
      ' dividing back.
      range = (maxValue - minValue) * 10 ^ nDec + 1   ' range (of possible random numbers) calculated from the min and max values and the number of decimal places selected by the user
    Catch ex As Exception
      If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "maxValue = " & maxValue
      If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "minValue = " & minValue
      If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "difference = " & (maxValue - minValue)
      If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "range = " & range
      MessageBox.Show( _
                               "The numbers you are trying to use are too large for the program. The program will now terminate. You may want to reset the program before proceeding. If the problem persists, close the program and reopen it; also, please notify Alex of the problem", _
                               "Maximum Numerical Values Exceeded", MessageBoxButtons.OK, _
                               MessageBoxIcon.Error)
      iError = 1
      btnReset.Select()
      Exit Sub
    End Try
    Dim maxCharsInput As Int16 = 0
    Dim maxCharsAnswer As Int16 = 0
    Dim k As Int16 = 0
    ' Generate random pairs of numbers until the set of 10 problems is complete.
    ' These are used to populate the topNum(), botNum(), and answerCorrect() arrays.  
    ' 
    ' Will generate new problems when user clicks the START button in InitializeProblems() & when the user clicks the CONTINUE button  
    Do While k <= 9    ' generate 10 problems
      Try
        ' Next takes an Integer, so a range beyond Int32 throws OverflowException on conversion,
        ' which lands in the Catch below.
        r1 = zF.Round((minValue * 10 ^ nDec) + genRandValue.Next(range), 0)
        r2 = zF.Round((minValue * 10 ^ nDec) + genRandValue.Next(range), 0)
      Catch ex As Exception
        If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "maxValue = " & maxValue
        If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "minValue = " & minValue
        If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "difference = " & (maxValue - minValue)
        If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "range = " & range
        MessageBox.Show( _
                                 "The numbers you are trying to use are too large for the program. The program will now terminate. You may want to reset the program before proceeding. If the problem persists, close the program and reopen it; also, please notify Alex of the problem", _
                                 "Maximum Numerical Values Exceeded", MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error)
        iError = 1
        btnReset.Select()
        Exit Sub
      End Try
      randValue1 = r1 / (10 ^ nDec)
      If iDebug > 0 Then txttest.Text += ControlChars.NewLine & ControlChars.NewLine & "r1 = " & r1 & "     rV1 = " & randValue1
      If opIndex = 3 Then   ' if it will be division, don't allow divide by 0
        Do Until r2 <> 0
          r2 = minValue * 10 ^ nDec + genRandValue.Next(range)
          If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "r2 = 0"
        Loop
      End If
      randValue2 = r2 / (10 ^ nDec)
      If iDebug > 0 Then txttest.Text += ControlChars.NewLine & "r2 = " & r2 & "     rV2 = " & randValue2

      ' Store the problem to be used in the math table.  Store the answer to equation for checking later to see if the user's entry is correct
      Select Case opIndex
        Case 0
          topNum(k) = zF.RF0(randValue1, nDec)
          botNum(k) = zF.RF0(randValue2, nDec)
          answerCorrect(k) = randValue1 + randValue2
          answerEntered(k) = 100000000.0
        Case 1
          topNum(k) = zF.RF0(randValue1, nDec)
          botNum(k) = zF.RF0(randValue2, nDec)
          answerCorrect(k) = randValue1 - randValue2
          answerEntered(k) = 100000000.0
        Case 2
          topNum(k) = zF.RF0(randValue1, nDec)
          botNum(k) = zF.RF0(randValue2, nDec)
          answerCorrect(k) = randValue1 * randValue2
          answerEntered(k) = 100000000.0
          If iDebug > 0 Then txttest.Text += ControlChars.NewLine & topNum(k) & " x " & botNum(k) & " = " & answerCorrect(k)
        Case 3
          ' Division is built backwards: the dividend is the product and the divisor is the second
          ' draw, so the quotient is the first draw. For example, 7 and 3 show as 21 / 3 with
          ' answer 7.
          topNum(k) = zF.RF0(randValue1 * randValue2, nDec)
          botNum(k) = zF.RF0(randValue2, nDec)
          ' The answer comes from the rounded, displayed numbers so the check matches what the
          ' user sees.
          answerCorrect(k) = topNum(k) / botNum(k)
          answerEntered(k) = 100000000.0
          If iDebug > 0 Then txttest.Text += ControlChars.NewLine & topNum(k) & " / " & botNum(k) & " = " & topNum(k) / botNum(k)
      End Select

      ' Calculate sizes of the fonts for the input & output arrays, based on maxChars.  
      ' The input and output boxes are expected to have different fonts because they do not contain the same number of characters.
      maxCharsInput = Math.Max(maxCharsInput, zF.RF(topNum(k), 2 * nDec).Length)
      maxCharsInput = Math.Max(maxCharsInput, zF.RF(botNum(k), 2 * nDec).Length)
      ' this perhaps is a bit harder to understand because when we're multiplying the topNum, etc. contain the actual factors involved
      ' while during division the topNum was the correct answer when the smaller 2 numbers (which I call randValue1 and randValue2) are multiplied
      ' together the problem was just written to start with the larger of the 2 randValues as the topNum and the smaller one as the botNum.  So
      ' when determining how many characters are needed in the output box we need to check with size the resulting answerCorrect() number is

      Dim answerChars As Int16
      ' These decimal places must match the ones ReadAnswers uses to show the correct answer, or
      ' the font chosen below may not fit that text.
      If opIndex < 2 Then
        answerChars = zF.RF(answerCorrect(k), nDec).Length    ' resulting factor is rounded to the same number of decimal places as primary factors for addition & subtraction
      ElseIf opIndex = 2 Then
        answerChars = zF.RF(answerCorrect(k), 2 * nDec).Length   ' resulting factor is rounded to 2 times the number of decimal places for multiplication
      Else
        answerChars = zF.RF(answerCorrect(k), nDec).Length  ' resulting factor is rounded to the same number of decimal places as primary factors for division
      End If
      maxCharsAnswer = Math.Max(maxCharsAnswer, answerChars)

      k += 1
    Loop
    If iDebug > 0 Then txttest.Text += ControlChars.NewLine & ControlChars.NewLine & "maxCharsInputs = " & maxCharsInput & ControlChars.NewLine & "maxCharsAnswers = " & maxCharsAnswer

    ' First determine an font that fits and then find the minimum font size (they are all the same so any one will 
    ' find the minimum font size) and then for all labels for the input and output resize the font if necessary
    ' according to the minimum font size set of fonts available.
    For Each ctl As Control In pnlProblems.Controls    ' labels for input numbers
      ' Tags 10+k and 20+k are the top and bottom operands of problem k. 30+k is the entry box,
      ' 40+k the correct-answer box, and 50 the operator sign.
      If TypeOf ctl Is Label And ctl.Tag >= 10 And ctl.Tag <= 29 Then
        If maxCharsInput <= 6 Then
          ctl.Font = Output_Font14
        ElseIf maxCharsInput <= 7 Then
          ctl.Font = Output_Font12
        ElseIf maxCharsInput <= 9 Then
          ctl.Font = Output_Font10
        ElseIf maxCharsInput <= 12 Then
          ctl.Font = Output_Font8
        Else
          ' This aborts before any problem text is written. iError = 1 keeps btnContinue_Click
          ' from showing the entry boxes.
          MessageBox.Show( _
              "These operations require the display of " & maxCharsInput & " characters in an input box. The program cannot display more than 12 characters in any input box. The program will now terminate. You may want to reset the program before proceeding.", "Maximum Space Allowance Exceeded", MessageBoxButtons.OK, MessageBoxIcon.Error)
          iError = 1
          btnReset.Select()
          Exit Sub
        End If
      End If  ' labels within controls which are of TYPE Label & tag between 10 & 29
    Next   ' ctl
    For Each ctl As Control In pnlProblems.Controls    ' boxes for output numbers
      If TypeOf ctl Is TextBox And ctl.Tag >= 30 And ctl.Tag <= 49 Then
        If maxCharsAnswer <= 9 Then
          ctl.Font = Output_Font14
        ElseIf maxCharsAnswer <= 11 Then
          ctl.Font = Output_Font12
        ElseIf maxCharsAnswer <= 14 Then
          ctl.Font = Output_Font10
        ElseIf maxCharsAnswer <= 17 Then
          ctl.Font = Output_Font8
        Else
          MessageBox.Show( _
              "The results of these operations require the display of " & maxCharsAnswer & " characters in an output box . The program cannot display more than 17 characters in any output box. The program will now terminate. You may want to reset the program before proceeding.", "Maximum Space Allowance Exceeded", MessageBoxButtons.OK, MessageBoxIcon.Error)
          iError = 1
          btnReset.Select()
          Exit Sub
        End If
      End If  ' controls which are of TYPE TextBox & tag between 30 & 49
    Next   ' ctl

    ' Tops go to tags 10+k and bottoms to 20+k, after the fonts are set.
    For k = 0 To 9
      For Each ctl As Control In pnlProblems.Controls  ' advance the problems for as many as appropriate (limit to max of 10)
        If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag = 10 + k Then
          ctl.Text = zF.RF0(topNum(k), nDec)  'RF0 strips off the leading zero before returning the factor to the string
        End If
      Next ctl
      For Each ctl As Control In pnlProblems.Controls   ' advance the problems for as many static labels and the input boxes (pctl.Tag >= 20 means 20-<29)
        If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag = 20 + k Then
          ctl.Text = zF.RF0(botNum(k), nDec)  'RF0 strips off the leading zero before returning the factor to the string
        End If
      Next ctl
    Next k
  End Sub
  Private Sub ReadMinMax()
    ' This is cleared first so an earlier failure does not block a later valid read.
    iError = 0
    If txtMin.Text.Length = 0 Then
      iError = 1
      MessageBox.Show("Please select a minimum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
      txtMin.Select()
    ElseIf txtMin.Text.Substring(0, 1) = "E" Then
      iError = 1
      MessageBox.Show("Please select a minimum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
      txtMin.Select()
    Else
      Try
        zF.ReadInteger(minValue, txtMin)
      Catch ex As Exception
        iError = 1
        MessageBox.Show("At least one parameter is missing or not valid.  Please re-enter the parameters of your simulation.", "Invalid parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
      End Try
      If txtMax.Text.Length = 0 Then
        iError = 1
        MessageBox.Show("Please select a maximum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        txtMax.Select()
      ElseIf txtMax.Text.Substring(0, 1) = "E" Then
        iError = 1
        MessageBox.Show("Please select a maximum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        txtMax.Select()
      Else
        Try
          zF.ReadInteger(maxValue, txtMax)
        Catch ex As Exception
          iError = 1
          MessageBox.Show("At least one parameter is missing or not valid.  Please re-enter the parameters of your simulation.", "Invalid parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
          Exit Sub
        End Try
        ' The swap keeps min <= max so the range in FillProblems is never negative.
        If minValue > maxValue Then
          Dim temp As Int64 = minValue
          minValue = maxValue
          maxValue = temp
        End If
      End If
    End If
  End Sub

  Private Sub btnCheckAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAnswers.Click
    ' Get time used  
    iEnd = zF.iNow
    iTime = iEnd - iBegin
    nSeconds += iTime

    ' Match those attempted with those possible
    numAttempted += 10
    numAttempted_10 = 10

    ' Record problems in order to compute statistics
    ReadAnswers()

    ' Show score and percent correct
    txtAttempted_10.Text = numAttempted_10.ToString
    txtCorrect_10.Text = numCorrect_10.ToString
    txtIncorrect_10.Text = numIncorrect_10.ToString
    ' numAttempted_10 is always 10 here, so there is no division by zero. For example, 7 correct
    ' gives 70.0 %.
    pctCorrect_10 = 100 * numCorrect_10 / numAttempted_10
    txtPercentCorrect_10.Text = zF.RF(pctCorrect_10, 1) & " %"

    ' The per-set counters are zeroed after display so the next set's ReadAnswers starts from
    ' zero.
    numAttempted_10 = 0
    numCorrect_10 = 0
    numIncorrect_10 = 0
    pctCorrect_10 = 0

    txtAttempted.Text = numAttempted.ToString
    txtCorrect.Text = numCorrect.ToString
    txtIncorrect.Text = numIncorrect.ToString

    ' numAttempted is at least 10 here, because it was incremented above.
    pctCorrect = 100 * numCorrect / numAttempted
    txtPercentCorrect.Text = zF.RF(pctCorrect, 1) & " %"

    btnCheckAnswers.Hide()

    ' Show time used
    If nSeconds < 60 Then
      txtTime.Text = nSeconds & " seconds"
    Else
      nMinutes = nSeconds \ 60
      If nMinutes = 1 Then
        txtTime.Text = "1 minute, " & nSeconds Mod 60 & " seconds"
      Else
        txtTime.Text = nMinutes & " minutes, " & nSeconds Mod 60 & " seconds"
      End If
    End If

    ' With the default numProblems of 20, the first set leaves 20 - 10 = 10 problems.
    If numAttempted < numProblems Then
      txtResults.Show()
      txtResults.Text = "You have " & (numProblems - numAttempted) & " problems left."
      btnContinue.Show()
    Else
      txtResults.Show()
      txtResults.Text = "You have completed this exercise. Your results are shown above."
    End If
  End Sub
  Private Sub ReadAnswers()
    Dim k As Int16 = 0
    Do While k <= 9   ' read the entry boxes (only read maximum of 10 boxes)
      For Each ctl As Control In pnlProblems.Controls    'locate the user entry box for answer k (if it exists)
        If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag = 30 + k Then
          ' A blank entry is scored and shown exactly like a wrong answer.
          If ctl.Text.Length = 0 Then    ' no answer entered; give correct answer (same as wrong answer) & display
            numIncorrect += 1
            numIncorrect_10 += 1
            For Each ctl2 As Control In pnlProblems.Controls    ' show the correct answer
              If TypeOf ctl2 Is TextBox And ctl2.Tag = 40 + k Then
                ctl2.Show()
                ' The entry box turns red only when its matching 40+k answer box exists.
                ctl.BackColor = wrongColor
                If opIndex < 2 Then
                  ctl2.Text = zF.RF(answerCorrect(k), nDec)
                ElseIf opIndex = 2 Then
                  ctl2.Text = zF.RF(answerCorrect(k), 2 * nDec)
                Else
                  ctl2.Text = zF.RF(answerCorrect(k), nDec)
                End If
              End If
            Next
          Else  ' answer was entered; check it and if it's wrong, give correct answer & display
            Try
              ' Text that cannot be read throws and is scored as wrong in the Catch below.
              zF.Read(answerEntered(k), ctl)
              ' The tolerance is half a unit in the last decimal place: nDec 1 allows 0.05 and
              ' nDec 0 allows 0.5. Multiplication uses the same nDec tolerance even though its
              ' answer is shown with 2 * nDec places, so with nDec 1 an entry of 3.5 is accepted
              ' for 3.51.
              If Math.Abs(answerEntered(k) - answerCorrect(k)) < (1 / (2 * 10 ^ nDec)) Then
                numCorrect = numCorrect + 1
                numCorrect_10 = numCorrect_10 + 1
                ctl.BackColor = rightColor
              Else
                numIncorrect = numIncorrect + 1
                numIncorrect_10 = numIncorrect_10 + 1
                For Each ctl2 As Control In pnlProblems.Controls    ' show the correct answer
                  If TypeOf ctl2 Is TextBox And ctl2.Tag = 40 + k Then
                    ctl2.Show()
                    ctl.BackColor = wrongColor
                    If opIndex < 2 Then
                      ctl2.Text = zF.RF(answerCorrect(k), nDec)
                    ElseIf opIndex = 2 Then
                      ctl2.Text = zF.RF(answerCorrect(k), 2 * nDec)
                    Else
                      ctl2.Text = zF.RF(answerCorrect(k), nDec)
                    End If
                  End If
                Next
              End If
            Catch ex As Exception
              numIncorrect += 1
              numIncorrect_10 += 1
              For Each ctl2 As Control In pnlProblems.Controls    ' show the correct answer
                If TypeOf ctl2 Is TextBox And ctl2.Tag = 40 + k Then
                  ctl2.Show()
                  ctl.BackColor = wrongColor
                  If opIndex < 2 Then
                    ctl2.Text = zF.RF(answerCorrect(k), nDec)
                  ElseIf opIndex = 2 Then
                    ctl2.Text = zF.RF(answerCorrect(k), 2 * nDec)
                  Else
                    ctl2.Text = zF.RF(answerCorrect(k), nDec)
                  End If
                End If
              Next
            End Try
          End If
        End If
      Next ctl
      k += 1
    Loop
  End Sub

  Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
    ' The clock restarts before the new set is filled so the time covers only this set.
    iBegin = zF.iNow()
    ResetControls()
    If numAttempted < numProblems Then
      FillProblems()
    End If
    ' After a FillProblems failure the entry boxes stay hidden and Check stays disabled, because
    ' ResetControls has already hidden and disabled them.
    If iError > 0 Then Exit Sub
    btnCheckAnswers.Enabled = True
    For k As Int16 = 0 To 9
      For Each ctl As Control In pnlProblems.Controls    'show new fields for student answers
        If TypeOf ctl Is TextBox And ctl.Tag = 30 + k Then
          ctl.Show()
        End If
      Next ctl
    Next k
    ' show the correct sign for the next problem set
    For Each ctl As Control In pnlProblems.Controls
      If TypeOf ctl Is Label And ctl.Tag = 50 Then
        ctl.Text = opSigns(opIndex)
        ctl.Show()
      End If
    Next ctl
  End Sub

  Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
    Reset()
    ResetScore()
  End Sub
  Private Sub Reset()
    cboOperation.SelectedIndex = 0
    opIndex = cboOperation.SelectedIndex
    cboProblems.SelectedIndex = 1
    numProblems = 20

    ' set integers as the default and hide the choice of decimal places
    radIntegers.Checked = True
    cbo_NumberDecimals.SelectedIndex = 1
    nDec = 0
    lblDecimals.Hide()
    cbo_NumberDecimals.Hide()
    ' set the value of the min and max values to the default of -10 to 10
    txtMin.Text = "Enter Value"
    ' These defaults apply while the boxes hold the placeholder. ReadMinMax rejects the
    ' placeholder, so the user must enter values.
    minValue = -10
    txtMax.Text = "Enter Value"
    maxValue = 10

    ResetControls()
    ResetFonts()
  End Sub
  Private Sub ResetControls()   ' reset the input & output fields
    btnCheckAnswers.Show()
    btnContinue.Hide()
    txtResults.Hide()
    ' This covers every tag from 10 to 50. Only 30-49 are hidden; the operand labels and the sign
    ' label stay visible but blank.
    For k As Int16 = 10 To 50
      For Each ctl As Control In pnlProblems.Controls
        If (TypeOf ctl Is Label Or TypeOf ctl Is TextBox) And ctl.Tag = k Then
          ctl.BackColor = resetColor
          ctl.Text = ""
          If k >= 30 And k < 50 Then ctl.Hide()
        End If
      Next ctl
    Next k
    ' Check stays disabled until a caller such as btnContinue_Click enables it.
    btnCheckAnswers.Enabled = False
  End Sub
End Class
