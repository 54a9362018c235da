Public Class Form1
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ProButton_Click(sender As Object, e As EventArgs) Handles ProButton.Click
        itemrank = RankBox.Value
        pros = pros & ItemBox.Text & " (" & itemrank & ")" & vbNewLine
        num = num + 1
        this = this + itemrank
        outof = outof + 10
        ProsLabel.Text = "Pros:" & pros
        ItemBox.Clear()
    End Sub

    Private Sub ConButton_Click(sender As Object, e As EventArgs) Handles ConButton.Click
        itemrank = RankBox.Value
        cons = cons & ItemBox.Text & " (" & itemrank & ")" & vbNewLine
        cnum = cnum + 1
        cthis = cthis + itemrank
        coutof = coutof + 10
        ConsLabel.Text = "Cons:" & cons
        ItemBox.Clear()
    End Sub

    Private Sub DecideButton_Click(sender As Object, e As EventArgs) Handles DecideButton.Click
        tnum = num + cnum
        Dim verdict As String = "It's a tie."
        If this > cthis Then verdict = "The pros weigh more: go for it!"
        If cthis > this Then verdict = "The cons weigh more: better not."
        ResultLabel.Text = tnum & " items. Pros: " & this & " out of " & outof & ". Cons: " & cthis & " out of " & coutof & "." & vbNewLine & verdict
    End Sub
End Class
