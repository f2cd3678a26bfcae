' Clicks are at designer coordinates: the block (146, 239), Cheat (646, 339), Stone Pick (552, 38)
' and the Reset User Data label (641, 369).
Public Class PlayerTests

    <Fact>
    Public Sub EscapeSavesTheGameAndQuits()
        Using game As New Player()
            game.Start()
            ' From an empty home, each click on the block adds 1 bux, and Escape saves before
            ' quitting, so user.config holds 7.
            For i = 1 To 7
                game.Click(146, 239)
            Next
            game.PressEscape()
            Assert.True(game.Running.WaitForExit(10000))
            Assert.Equal("7", game.Saved("bux"))
        End Using
    End Sub

    <Fact>
    Public Sub ResetAsksAndYesRestartsFromZero()
        Using game As New Player()
            game.Start()
            ' Cheat gives 100000 and Stone Pick costs 1000, leaving 99000 with stonepic saved.
            game.Click(646, 339)
            game.Click(552, 38)
            game.PressEscape()
            Assert.True(game.Running.WaitForExit(10000))
            Assert.Equal("99000", game.Saved("bux"))
            Assert.Equal("True", game.Saved("stonepic"))

            game.Start()
            game.Click(641, 369)
            ' Answering No keeps the saved progress unchanged.
            game.Answer(yes:=False)
            game.PressEscape()
            Assert.True(game.Running.WaitForExit(10000))
            Assert.Equal("99000", game.Saved("bux"))
            Assert.Equal("True", game.Saved("stonepic"))

            game.Start()
            game.Click(641, 369)
            game.Answer(yes:=True)
            ' Yes ends this process and a new game window opens in its place. Running still refers
            ' to the ended process, so the window is found again and Closed watches for its title
            ' instead.
            Assert.True(game.Running.WaitForExit(10000))
            game.FindGame()
            game.Click(146, 239)
            game.PressEscape()
            Assert.True(game.Closed())
            Assert.Equal("1", game.Saved("bux"))
            Assert.Equal("False", game.Saved("stonepic"))
        End Using
    End Sub
End Class
