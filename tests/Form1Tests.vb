''' <summary>
''' Drives the form through its controls as a user would: Add fills the item and rank boxes and
''' clicks a button, and each test checks the labels and tallies. The tallies are not members of the
''' form instance, so the constructor resets them before showing the form, which stops values from
''' carrying over between tests.
''' </summary>
Public Class Form1Tests
    Private ReadOnly f As New Form1

    Public Sub New()
        ' The lists start with a line break, so each caption ends up on its own line, which the
        ' expected label strings rely on.
        pros = vbNewLine : cons = vbNewLine
        this = 0 : outof = 0 : cthis = 0 : coutof = 0 : num = 0 : cnum = 0
        f.Show()
    End Sub

    Private Sub Add(button As Button, item As String, rank As Integer)
        f.ItemBox.Text = item
        f.RankBox.Value = rank
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub AddsPros()
        Add(f.ProButton, "Cheap", 3)
        Add(f.ProButton, "Near", 7)
        Assert.Equal("Pros:" & vbNewLine & "Cheap (3)" & vbNewLine & "Near (7)" & vbNewLine, f.ProsLabel.Text)
        Assert.Equal({2, 10, 20}, {num, this, outof})
        Assert.Equal("", f.ItemBox.Text)
    End Sub

    <Fact>
    Public Sub AddsCons()
        Add(f.ConButton, "Loud", 4)
        Add(f.ConButton, "Old", 9)
        Assert.Equal("Cons:" & vbNewLine & "Loud (4)" & vbNewLine & "Old (9)" & vbNewLine, f.ConsLabel.Text)
        Assert.Equal({2, 13, 20}, {cnum, cthis, coutof})
    End Sub

    <Fact>
    Public Sub Decides()
        f.DecideButton.PerformClick()
        Assert.EndsWith("tie.", f.ResultLabel.Text)
        Add(f.ProButton, "Cheap", 5)
        Add(f.ConButton, "Loud", 2)
        f.DecideButton.PerformClick()
        ' 5 and 2 are the rank sums, and each maximum is 10 because each side has one item.
        Assert.Equal("2 items. Pros: 5 out of 10. Cons: 2 out of 10." & vbNewLine & "The pros weigh more: go for it!", f.ResultLabel.Text)
        Add(f.ConButton, "Old", 4)
        f.DecideButton.PerformClick()
        ' The cons sum is now 2 + 4 = 6, which outweighs the pros sum of 5.
        Assert.EndsWith("better not.", f.ResultLabel.Text)
    End Sub
End Class
