Imports Xunit

Public Class Form1Tests
    ''' <summary>
    ''' Builds and shows a form so the click can fire, enters the hours and rate text, clicks the
    ''' calculate button, and returns the form for the caller to dispose.
    ''' </summary>
    Private Shared Function CalculatePay(hours As String, rate As String) As Form1
        Dim form As New Form1()
        form.Show()
        form.txth.Text = hours
        form.txtr.Text = rate
        form.Command1.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' For 45 hours at 10, gross is 40×10 + 5×10×1.5 = 475, tax is 20% of that (95), and net is
    ''' 380; at 30 hours there is no overtime, so 30×12 = 360.
    ''' </summary>
    <Theory>
    <InlineData("45", "10", "475", "95", "380")>
    <InlineData("30", "12", "360", "72", "288")>
    Public Sub HoursPastFortyPayTimeAndAHalfAndTaxIsTwentyPercent(hours As String, rate As String, gross As String, tax As String, net As String)
        Using form As Form1 = CalculatePay(hours, rate)
            Assert.Equal({gross, tax, net}, {form.txtg.Text, form.txtt.Text, form.txtn.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Empty hours or non-numeric rate must leave gross, tax and net all empty.
    ''' </summary>
    <Theory>
    <InlineData("", "10")>
    <InlineData("45", "abc")>
    Public Sub EmptyOrNonNumericHoursOrRateLeavesTheResultsEmpty(hours As String, rate As String)
        Using form As Form1 = CalculatePay(hours, rate)
            Assert.Equal({"", "", ""}, {form.txtg.Text, form.txtt.Text, form.txtn.Text})
        End Using
    End Sub

    <Fact>
    Public Sub EnteringHoursOrRateClearsTheResults()
        Using form As Form1 = CalculatePay("45", "10")
            For Each box As TextBox In {form.txtr, form.txth}
                ' Recalculates before each box so that gross reads 475, proving that focus alone
                ' then clears all three results.
                form.Command1.Focus()
                form.Command1.PerformClick()
                Assert.Equal("475", form.txtg.Text)
                box.Focus()
                Assert.Equal({"", "", ""}, {form.txtg.Text, form.txtt.Text, form.txtn.Text})
            Next
        End Using
    End Sub
End Class
