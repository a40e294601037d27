''' <summary>
''' Opens the start window, then checks its search list, the opening lines of the Room31 label, and
''' that the window is enabled.
''' </summary>
Public Class StartTests
    <Fact>
    Sub WindowOpensWithTheWholeDatabaseListed()
        Using window = StartWindow()
            Dim expected As New List(Of String)
            For Each table In {"room", "mob", "skill", "equip", "acc"}
                ' Blank rows are skipped, and Assert.Equal compares in order, so the list must
                ' follow table order, then file row order.
                For Each row In IO.File.ReadAllText("data/" & table & ".txt").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                    expected.Add(row.Split(","c)(1))
                Next
            Next
            Dim listed = CType(window.Controls("searchListBox1"), ListBox).Items.Cast(Of String).ToList()

            Assert.Equal(expected, listed)
            ' StringSplitOptions.None keeps the blank second line that the expected "" stands for.
            Assert.Equal({"【魔王部屋】", "", "魔王"}, window.Controls("Room31").Text.Split({vbCrLf}, StringSplitOptions.None).Take(3))
            Assert.True(window.Enabled)
        End Using
    End Sub
End Class
