Imports PretestDoLoopExample4
Imports Xunit

''' <summary>
''' Tests that drive frmMain through its amount and rate boxes and its calculate button via the
''' shared Calculate helper, then check the text placed in txtYears. A last test runs the
''' application object and checks which form it opens.
''' </summary>
Public Class frmMainTests

    'Types the amount and rate into the form, clicks the button and returns what it shows.
    Private Shared Function Calculate(amount As String, rate As String) As String
        Using form As New frmMain
            ' PerformClick only raises Click when the button can be selected, which requires a
            ' visible form, so the form is shown before typing.
            form.Show()
            form.txtAmount.Text = amount
            form.txtInterestRate.Text = rate
            form.btnCalculate.PerformClick()
            Return form.txtYears.Text
        End Using
    End Function

    <Fact>
    Public Sub CountsTheYearsToAMillion()
        ' 500000 grows to about 974,359 after 7 years at 10% and about 1,071,794 after 8, so 8 is
        ' the first year reaching a million.
        Assert.Equal("In 8 years you will have a million dollars", Calculate("500000", "0.1"))
    End Sub

    <Theory>
    <InlineData("-1", "0.1", "Enter an amount and an interest rate greater than zero")>
    <InlineData("500000", "0", "Enter an amount and an interest rate greater than zero")>
    <InlineData("", "0.1", "Enter an amount and an interest rate greater than zero")>
    <InlineData("1000000", "0", "In 0 years you will have a million dollars")>
    Public Sub ChecksTheAmountAndRateBeforeTheLoop(amount As String, rate As String, expected As String)
        ' The last case expects 0 years, not the error message, when the amount already is a
        ' million and the rate is zero.
        Assert.Equal(expected, Calculate(amount, rate))
    End Sub

    <Fact>
    Public Sub StartsWithFrmMain()
        Dim opened As System.Windows.Forms.Form = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        ' The tick closes the first open form; without that, Run would never return.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   opened = System.Windows.Forms.Application.OpenForms(0)
                                   opened.Close()
                               End Sub
        timer.Start()
        ' Run blocks here until the opened form is closed.
        Call New PretestDoLoopExample4.My.MyApplication().Run(New String() {})
        Assert.IsType(Of frmMain)(opened)
    End Sub
End Class
