' Estimates a trip's fuel cost from three text boxes and shows the dollar amount in a message box,
' doubling the distance for a round trip. A quit button asks for confirmation before ending, and a
' link opens a gas price web page.
Option Infer Off
Public Class Form1

    Private Sub EndBttn_Click(sender As Object, e As EventArgs) Handles EndBttn.Click
        DialogResult = MessageBox.Show("Are you sure you want to quit?", "Confirm Quit", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' End stops the application at once, and only when Yes is chosen.
        If DialogResult = DialogResult.Yes Then End
    End Sub

    Private Sub GasCost_Click(sender As Object, e As EventArgs) Handles GasCost.Click

        'Variable Defintion:

        Dim Mileage As Double
        Dim Mpg As Double
        Dim GasPrice As Double

        ' Returns before CDbl runs on text that is not numeric.
        If Not IsNumeric(MileageTB.Text) Or Not IsNumeric(MpgTB.Text) Or Not IsNumeric(GasPriceTB.Text) Then
            MessageBox.Show("Error! Value must be greater than 0", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Mileage = CDbl(MileageTB.Text)
        Mpg = CDbl(MpgTB.Text)
        GasPrice = CDbl(GasPriceTB.Text)

        ' Exit While makes this loop run at most once, so it acts as a single warning when any
        ' value is zero or negative.
        While MileageTB.Text <= 0 Or MpgTB.Text <= 0 Or GasPriceTB.Text <= 0
            MessageBox.Show("Error! Value must be greater than 0", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit While
        End While

        ' Also runs at most once, showing the cost only when all three values are positive.
        While MileageTB.Text > 0 And MpgTB.Text > 0 And GasPriceTB.Text > 0
            If RoundTripCB.Checked = True Then
                ' Example: 100 miles at 25 mpg and $3 costs 100 / 25 * 3 = 12 one way, so a round
                ' trip shows $24.
                MessageBox.Show("$" & (2 * Mileage / Mpg * GasPrice), "Gas Expense", MessageBoxButtons.OK)
            ElseIf RoundTripCB.Checked = False Then
                MessageBox.Show("$" & (Mileage / Mpg * GasPrice), "Gas Expense", MessageBoxButtons.OK)
            End If
            Exit While
        End While
    End Sub

    Private Sub GasPriceLnk_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GasPriceLnk.LinkClicked
        Process.Start("https://gasprices.aaa.com/")
    End Sub

End Class
