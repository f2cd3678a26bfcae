''' <summary>
''' Checks Form1's rules inside this process. Each test seeds progress through NewGame, then presses
''' buttons with PerformClick or raised mouse events. It then ticks tmrBux by hand, because the
''' tests expect labels, BPS and button states to be current only after a tick. Reopen stops both
''' timers, so nothing changes between the test's own calls. A tmrSave tick followed by Reopen
''' checks what a new start reads back from the shared Settings, which is why these tests cannot run
''' in parallel.
''' </summary>
Public Class GameTests

    <Fact>
    Public Sub StartOpensWithArtAndSavedProgress()
        ' ironpic is already True here, so the iron pick upgrade is expected to start hidden.
        Using form = NewGame(Sub(s)
                                 s.bux = 500
                                 s.pics = 10
                                 s.carts = 1
                                 s.ironpic = True
                             End Sub)
            Assert.Equal("ManiacMiner v1.0", form.Text)
            Assert.NotNull(form.btnBreak.BackgroundImage)
            Assert.NotNull(form.btnPic.Image)
            Assert.NotNull(form.Icon)
            ' Shown costs follow the owned counts: one cart owned puts the cart at 1265, which is
            ' 1100 × 1.15.
            Assert.Contains("Cost: 60" & vbCrLf & "Owned: 10", form.btnPic.Text)
            Assert.Contains("Cost: 1265" & vbCrLf & "Owned: 1", form.btnCart.Text)

            ' With 500 bux, one tick adds a tenth of a bux that the label does not show, so it
            ' still reads 500.
            Tick(form.tmrBux)
            Assert.Equal("10 BPS", form.lblBps.Text)
            Assert.Equal("500 Bux", form.lblBux.Text)
            Assert.False(form.btnUpIP.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MineAddsPowerThatRisesAtListedCounts()
        Using form = NewGame(Sub(s)
                                 s.pics = 20
                                 s.ores = 20
                             End Sub)
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            ' Mouse down shows the click power and mouse up hides it; before any break it reads
            ' +1.
            Raise(form.btnBreak, "OnMouseDown", press)
            Assert.True(form.lblClick.Visible)
            Assert.Equal("+1", form.lblClick.Text)
            Raise(form.btnBreak, "OnMouseUp", press)
            Assert.False(form.lblClick.Visible)

            ' With 20 picks and 20 ores, one break is expected to add 3 bux, so two breaks reach
            ' 6.
            form.btnBreak.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("3 Bux", form.lblBux.Text)
            Raise(form.btnBreak, "OnMouseDown", press)
            Assert.Equal("+3", form.lblClick.Text)

            form.btnBreak.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("6 Bux", form.lblBux.Text)

            ' The save tick stores the 6 bux. The reopened form must work out the power of 3 from
            ' the saved counts before any break, and one break then takes it to 9.
            Tick(form.tmrSave)
            Using again = Reopen()
                Raise(again.btnBreak, "OnMouseDown", press)
                Assert.Equal("+3", again.lblClick.Text)
                again.btnBreak.PerformClick()
                Tick(again.tmrBux)
                Assert.Equal("9 Bux", again.lblBux.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub IncomeAddsBpsAndEnablesWhatBuxCovers()
        Using form = NewGame(Sub(s)
                                 s.pics = 10
                                 s.ores = 2
                                 s.carts = 1
                                 s.mines = 1
                                 s.workers = 1
                             End Sub)
            ' Each tick adds a hundredth of BPS, so 100 ticks from zero bux add the 318 exactly
            ' once.
            For i = 1 To 100
                Tick(form.tmrBux)
            Next
            Assert.Equal("318 BPS", form.lblBps.Text)
            Assert.Equal("318 Bux", form.lblBux.Text)
        End Using

        Dim costs = {15, 100, 1000, 1100, 2500, 5000, 7500, 12000, 130000}
        ' Each price is tried one bux below it and exactly at it, so a button must turn on at bux
        ' >= cost; for example, 14 bux leaves btnPic off and 15 turns it on.
        For Each bux In costs.SelectMany(Function(cost) {cost - 1, cost})
            Using form = NewGame(Sub(s) s.bux = bux)
                Tick(form.tmrBux)
                Dim buttons = {form.btnPic, form.btnOre, form.btnUpSP, form.btnCart, form.btnUpC, form.btnUpIP, form.btnUPIO, form.btnMines, form.btnVil}
                Assert.Equal(costs.Select(Function(cost) bux >= cost), buttons.Select(Function(button) button.Enabled))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub BuyingAProducerPaysAndRaisesItsCost()
        Using form = NewGame()
            ' Two cheat clicks give 200000 bux, enough for one of each producer.
            form.Button1.PerformClick()
            form.Button1.PerformClick()
            Tick(form.tmrBux)

            form.btnPic.PerformClick()
            form.btnOre.PerformClick()
            form.btnCart.PerformClick()
            form.btnMines.PerformClick()
            form.btnVil.PerformClick()

            ' Each purchase lifts the price by 15 percent, rounded: 15 to 17, 100 to 115, 1100 to
            ' 1265, 12000 to 13800 and 130000 to 149500.
            Assert.Contains("Cost: 17" & vbCrLf & "Owned: 1", form.btnPic.Text)
            Assert.Contains("Cost: 115" & vbCrLf & "Owned: 1", form.btnOre.Text)
            Assert.Contains("Cost: 1265" & vbCrLf & "Owned: 1", form.btnCart.Text)
            Assert.Contains("Cost: 13800" & vbCrLf & "Owned: 1", form.btnMines.Text)
            Assert.Contains("Cost: 149500" & vbCrLf & "Owned: 1", form.btnVil.Text)
            Tick(form.tmrBux)
            Assert.Equal("316.1 BPS", form.lblBps.Text)
            ' The purchases cost 15 + 100 + 1100 + 12000 + 130000 = 143215, leaving 56785. One
            ' tick then adds 316.1 / 100 = 3.161, and the label shows 56788 with no decimals.
            Assert.Equal(Format(200000 - 143215 + 3.161, 0) & " Bux", form.lblBux.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpgradeDoublesARateAndClosesTheColumn()
        Using form = NewGame(Sub(s)
                                 s.pics = 10
                                 s.ores = 10
                             End Sub)
            form.Button1.PerformClick()
            Tick(form.tmrBux)
            Dim coalTop = form.btnUpC.Top, ironPickTop = form.btnUpIP.Top, ironTop = form.btnUPIO.Top

            ' Each upgrade hides its button and lifts every upgrade button below it by 60 pixels;
            ' after two upgrades, the ones below have moved 120.
            form.btnUpSP.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("12 BPS", form.lblBps.Text)
            Assert.False(form.btnUpSP.Visible)
            Assert.True(Settings.stonepic)
            Assert.Equal({coalTop - 60, ironPickTop - 60, ironTop - 60}, {form.btnUpC.Top, form.btnUpIP.Top, form.btnUPIO.Top})

            form.btnUpC.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("22 BPS", form.lblBps.Text)
            Assert.False(form.btnUpC.Visible)
            Assert.True(Settings.coal)
            Assert.Equal({ironPickTop - 120, ironTop - 120}, {form.btnUpIP.Top, form.btnUPIO.Top})

            form.btnUpIP.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("24 BPS", form.lblBps.Text)
            Assert.False(form.btnUpIP.Visible)
            Assert.True(Settings.ironpic)
            Assert.Equal(ironTop - 180, form.btnUPIO.Top)

            form.btnUPIO.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("44 BPS", form.lblBps.Text)
            Assert.False(form.btnUPIO.Visible)
            Assert.True(Settings.iron)
        End Using
    End Sub

    <Fact>
    Public Sub AutosaveIsReadBackAtTheNextStart()
        ' Values are read before the form closes and compared after Reopen, so the new form must
        ' show them from the saved settings alone.
        Dim bux, bps As String, tops As Integer()
        Using form = NewGame()
            form.Button1.PerformClick()
            Tick(form.tmrBux)
            form.btnPic.PerformClick()
            form.btnUpSP.PerformClick()
            form.btnUpC.PerformClick()
            form.btnUpIP.PerformClick()
            form.btnUPIO.PerformClick()
            Tick(form.tmrSave)
            Tick(form.tmrBux)
            bux = form.lblBux.Text
            bps = form.lblBps.Text
            tops = {form.btnUpC.Top, form.btnUpIP.Top, form.btnUPIO.Top}
        End Using

        Using form = Reopen()
            Tick(form.tmrBux)
            Assert.Equal(bux, form.lblBux.Text)
            Assert.Equal(bps, form.lblBps.Text)
            Assert.Equal("0.4 BPS", bps)
            ' The reopened form must place the buttons where they stood after all four upgrades,
            ' with all four hidden.
            Assert.Equal(tops, {form.btnUpC.Top, form.btnUpIP.Top, form.btnUPIO.Top})
            Assert.False(form.btnUpSP.Visible Or form.btnUpC.Visible Or form.btnUpIP.Visible Or form.btnUPIO.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CheatAddsAHundredThousandBux()
        Using form = NewGame()
            ' One cheat click adds 100000, which the label shows only after a tick.
            form.Button1.PerformClick()
            Tick(form.tmrBux)
            Assert.Equal("100000 Bux", form.lblBux.Text)
        End Using
    End Sub
End Class
