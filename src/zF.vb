''' <summary>
''' The program's number helpers: the clock, rounding, number text and reading entries.
''' </summary>
Module zF
    Public Function iNow() As Long
        Return DateTime.Now.Ticks \ TimeSpan.TicksPerSecond
    End Function

    Public Function Round(ByVal x As Double, ByVal digits As Integer) As Double
        Return Math.Round(x, digits)
    End Function

    Public Function RF(ByVal x As Double, ByVal digits As Integer) As String
        Return x.ToString("F" & digits)
    End Function

    ' The same text without the zero before the decimal point: 0.5 gives .5 and -0.5 gives -.5.
    Public Function RF0(ByVal x As Double, ByVal digits As Integer) As String
        Dim text As String = RF(x, digits)
        Dim point As String = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        If text.StartsWith("0" & point) Then Return text.Substring(1)
        If text.StartsWith("-0" & point) Then Return "-" & text.Substring(2)
        Return text
    End Function

    ' Throws when the box holds no whole number.
    Public Sub ReadInteger(ByRef value As Int64, ByVal box As TextBox)
        value = Int64.Parse(box.Text)
    End Sub

    ' Throws when the control holds no number.
    Public Sub Read(ByRef value As Double, ByVal ctl As Control)
        value = Double.Parse(ctl.Text)
    End Sub
End Module
