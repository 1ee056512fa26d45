''' <summary>
''' Tests Form1 by driving it on screen: each test fills its inputs, clicks a button, and lets a
''' polling timer answer and record every message box that opens. Each test then asserts the exact
''' sequence of boxes shown.
''' </summary>
Public Class Form1Tests

    ' Presses the button on a shown Form1 and answers every message box that opens with the button
    ' whose text is given; returns the caption and message of each box in turn.
    Private Shared Function Press(form As Form1, button As Button, answer As String) As List(Of String)
        Dim boxes As New List(Of String)
        ' A Windows Forms timer is used because its ticks still run while the modal box blocks
        ' PerformClick, so the box can be answered from inside that wait.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Any visible form other than the tested one counts as the box; ticks before
                    ' one opens just return.
                    Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form AndAlso f.Visible)
                    If box Is Nothing Then Exit Sub
                    boxes.Add(box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    ' First throws if no button has the answer text, which fails the test.
                    box.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return boxes
    End Function

    Private Shared Function Expense(mileage As String, mpg As String, price As String, roundTrip As Boolean) As List(Of String)
        Using form As New Form1()
            form.Show()
            form.MileageTB.Text = mileage
            form.MpgTB.Text = mpg
            form.GasPriceTB.Text = price
            form.RoundTripCB.Checked = roundTrip
            Return Press(form, form.GasCost, "OK")
        End Using
    End Function

    <Fact>
    Public Sub OneWayExpense()
        ' 100 miles at 25 mpg uses 4 gallons; at $3 that gives $12, and a round trip doubles it to
        ' $24.
        Assert.Equal({"Gas Expense: $12"}, Expense("100", "25", "3", False))
    End Sub

    <Fact>
    Public Sub RoundTripExpense()
        Assert.Equal({"Gas Expense: $24"}, Expense("100", "25", "3", True))
    End Sub

    <Theory>
    <InlineData("", "25", "3")>
    <InlineData("100", "0", "3")>
    Public Sub BadInputShowsOnlyAnError(mileage As String, mpg As String, price As String)
        Assert.Equal({"Error!: Error! Value must be greater than 0"}, Expense(mileage, mpg, price, False))
    End Sub

    <Fact>
    Public Sub QuitAnsweredNoLeavesFormOpen()
        Using form As New Form1()
            form.Show()
            Assert.Equal({"Confirm Quit: Are you sure you want to quit?"}, Press(form, form.EndBttn, "No"))
            Assert.True(form.Visible)
        End Using
    End Sub

End Class
