''' <summary>
''' Drives Form1 through its decimal-places option: the Integers and Decimals buttons showing and
''' hiding the places picker, a multiplication set with two-place operands, a division set whose
''' divisor shows the selected places, a reset, and the Close button.
''' </summary>
Public Class DecimalsTests
    <Fact>
    Public Sub DecimalsShowsTheChoiceOfPlacesAndIntegersHidesIt()
        Using form As Form1 = Open()
            Assert.False(form.cbo_NumberDecimals.Visible)
            form.radDecimals.PerformClick()
            Assert.True(form.radDecimals.Checked)
            Assert.True(form.lblDecimals.Visible)
            Assert.True(form.cbo_NumberDecimals.Visible)
            Assert.Equal(1, form.cbo_NumberDecimals.SelectedIndex)
            form.radIntegers.PerformClick()
            Assert.False(form.lblDecimals.Visible)
            Assert.False(form.cbo_NumberDecimals.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DecimalsExerciseIsScoredToItsPlaces()
        Using form As Form1 = Open()
            form.radDecimals.PerformClick()
            ' With picker index 2 and the range 1 to 5, every operand is expected as one digit, a
            ' point and two digits, for example 3.47.
            form.cbo_NumberDecimals.SelectedIndex = 2
            Assert.Equal({"Multiplication"}, Begin(form, 2, "1", "5"))
            For k As Integer = 0 To 9
                Assert.Matches("^\d\.\d\d$", Tagged(form, 10 + k).Text)
                Assert.Matches("^\d\.\d\d$", Tagged(form, 20 + k).Text)
            Next
            ' The exact Decimal product is within half a unit of the stored answer, so this entry
            ' should turn green and the "1" beside it pink.
            Dim product As Decimal = CDec(form.lbl1Top.Text) * CDec(form.lbl1Bot.Text)
            form.txtA1.Text = product.ToString()
            Tagged(form, 31).Text = "1"
            Click(form, form.btnCheckAnswers)
            Assert.Equal(Drawing.Color.LightGreen, form.txtA1.BackColor)
            Assert.Equal(Drawing.Color.Pink, Tagged(form, 31).BackColor)
            ' The revealed answer has four places, twice the operands' two, as in the
            ' multiplication branch of ReadAnswers.
            Assert.Equal((CDec(Tagged(form, 11).Text) * CDec(Tagged(form, 21).Text)).ToString("F4"), Tagged(form, 41).Text)

            form.radDecimals.PerformClick()
            form.cbo_NumberDecimals.SelectedIndex = 0
            Assert.Equal({"Division"}, Begin(form, 3, "1", "3"))
            ' The places are read back after Begin, not taken from the index 0 set above.
            Dim places As Integer = form.cbo_NumberDecimals.SelectedIndex
            Assert.InRange(places, 1, 5)
            Assert.Matches("\.\d{" & places & "}$", form.lbl1Bot.Text)

            Click(form, form.btnReset)
            Assert.True(form.radIntegers.Checked)
            Assert.False(form.cbo_NumberDecimals.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        ' No Using block, since the click is expected to dispose the form itself.
        Dim form As Form1 = Open()
        Click(form, form.btnCloseForm)
        Assert.True(form.IsDisposed)
    End Sub
End Class
