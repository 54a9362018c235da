Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.ItemBox = New TextBox With {.Location = New Drawing.Point(12, 12), .Width = 200}
        Me.RankBox = New NumericUpDown With {.Location = New Drawing.Point(220, 12), .Width = 50, .Minimum = 1, .Maximum = 10}
        Me.ProButton = New Button With {.Location = New Drawing.Point(12, 40), .Text = "Add pro"}
        Me.ConButton = New Button With {.Location = New Drawing.Point(100, 40), .Text = "Add con"}
        Me.DecideButton = New Button With {.Location = New Drawing.Point(188, 40), .Text = "Decide"}
        Me.ProsLabel = New Label With {.Location = New Drawing.Point(12, 72), .AutoSize = True, .Text = "Pros:"}
        Me.ConsLabel = New Label With {.Location = New Drawing.Point(150, 72), .AutoSize = True, .Text = "Cons:"}
        Me.ResultLabel = New Label With {.Location = New Drawing.Point(12, 240), .AutoSize = True}
        Me.Controls.AddRange({ItemBox, RankBox, ProButton, ConButton, DecideButton, ProsLabel, ConsLabel, ResultLabel})
        Me.ClientSize = New Drawing.Size(300, 300)
        Me.Text = "Pros and Cons"
    End Sub

    Friend WithEvents ItemBox As TextBox
    Friend WithEvents RankBox As NumericUpDown
    Friend WithEvents ProButton As Button
    Friend WithEvents ConButton As Button
    Friend WithEvents DecideButton As Button
    Friend WithEvents ProsLabel As Label
    Friend WithEvents ConsLabel As Label
    Friend WithEvents ResultLabel As Label
End Class
