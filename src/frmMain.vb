Public Class frmMain

    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click

        Dim counter As Integer = 0                    'it is necessary to initialize a counter variable
        Dim dblTotal As Double                        'declare the total amount variable, it starts with the amount deposited 
        Dim dblInterestRate As Double                 ' declare the interest rate variable
        ' Text that is not a number can't be converted, so it gets the same message as a zero.
        Try
            dblTotal = txtAmount.Text                     ' get the amount deposited from the text box  
            dblInterestRate = txtInterestRate.Text        'get the interest rate from the text field
        Catch ex As InvalidCastException
            txtYears.Text = "Enter an amount and an interest rate greater than zero"
            Exit Sub
        End Try

        ' A zero or negative amount or rate would never reach a million, so the loop would never
        ' end. An amount already at a million passes this check and reports 0 years.
        If dblTotal < 1000000 AndAlso (dblTotal <= 0 OrElse dblInterestRate <= 0) Then
            txtYears.Text = "Enter an amount and an interest rate greater than zero"
            Exit Sub
        End If

        Do Until dblTotal >= 1000000                  'the loop repeats as long as total is LESS THAN 1 million
            ' The rate is a fraction, so 500000 at 0.1 reaches 1071794 after 8 years.
            dblTotal = dblTotal + dblInterestRate * dblTotal   ' the yearly interest is:  Interest amount = rate * total
            '                                                   add THIS YEAR's interest to total
            counter = counter + 1                              ' each time through the counter is incremented by 1 
        Loop

        txtYears.Text = "In " & counter & " years you will have a million dollars"
    End Sub
End Class
