''' <summary>
''' Collects pros and cons, each with a rank, and weighs them against each other. Both add buttons
''' go through AddItem, which appends the item to that side's text list and adds to its item count,
''' its rank sum and its maximum (10 per item). The decide button compares the two rank sums and
''' reports both totals with a verdict.
''' </summary>
Public Class Form1
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ProButton_Click(sender As Object, e As EventArgs) Handles ProButton.Click
        AddItem(pros, num, this, outof, ProsLabel, "Pros:")
    End Sub

    Private Sub ConButton_Click(sender As Object, e As EventArgs) Handles ConButton.Click
        AddItem(cons, cnum, cthis, coutof, ConsLabel, "Cons:")
    End Sub

    ''' <summary>
    ''' ByRef lets one routine update whichever side's tallies it is passed; for example, ranks 3
    ''' then 7 give count 2, sum 10 and maximum 20.
    ''' </summary>
    Private Sub AddItem(ByRef list As String, ByRef count As Integer, ByRef score As Integer, ByRef total As Integer, label As Label, caption As String)
        itemrank = RankBox.Value
        list = list & ItemBox.Text & " (" & itemrank & ")" & vbNewLine
        count = count + 1
        score = score + itemrank
        total = total + 10
        label.Text = caption & list
        ItemBox.Clear()
    End Sub

    Private Sub DecideButton_Click(sender As Object, e As EventArgs) Handles DecideButton.Click
        tnum = num + cnum
        Dim verdict As String = "It's a tie."
        ' If the sums are equal, including when nothing has been added, neither test passes and
        ' the tie verdict stays.
        If this > cthis Then verdict = "The pros weigh more: go for it!"
        If cthis > this Then verdict = "The cons weigh more: better not."
        ResultLabel.Text = tnum & " items. Pros: " & this & " out of " & outof & ". Cons: " & cthis & " out of " & coutof & "." & vbNewLine & verdict
    End Sub
End Class
