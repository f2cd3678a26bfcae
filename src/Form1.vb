''' <summary>
''' Runs a clicker mining game in one form. Clicking the block and owning producers earns bux, which
''' buys more producers and one-off upgrades that double per-unit rates. A timer adds income and
''' enables each buy button only while bux covers its price, and the buy handlers rely on that,
''' deducting without checking. A second timer copies the counts, bux, power and click marks into
''' My.Settings and saves them. The load handler reads them back, rebuilds prices from the counts
''' and reapplies the upgrade flags, so the 15% growth in the buy handlers and in the load loops
''' must stay alike.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' bux is the balance; bps is rebuilt each tick from counts and rates, so the loaded copy only
    ''' matters for a click made before the first tick.
    ''' </summary>
    Dim bps As Double, bux As Double = 0

    Dim pics As Integer = 0, ores As Integer = 0, carts As Integer = 0, mines As Integer = 0, workers As Integer = 0

    ''' <summary>
    ''' Current producer prices, held as Integer, so each 15% raise rounds to a whole number: 15 *
    ''' 1.15 = 17.25 becomes 17, then 17 * 1.15 = 19.55 becomes 20.
    ''' </summary>
    Dim p As Integer = 15
    Dim o As Integer = 100
    Dim c As Integer = 1100
    Dim m As Integer = 12000
    Dim v As Integer = 130000

    ''' <summary>
    ''' One-off upgrade prices; they never change, as each upgrade button hides once bought.
    ''' </summary>
    Dim sp As Integer = 1000
    Dim coal As Integer = 2500
    Dim ip As Integer = 5000
    Dim io As Integer = 7500

    ''' <summary>
    ''' Bux added per click on the block; it starts at 1 and reset sets it back to 1.
    ''' </summary>
    Dim power As Double = 1
    ' The counts at the last click on the block.
    Dim picsClicked As Integer = 0, oresClicked As Integer = 0

    ''' <summary>
    ''' Per-unit income rates; the two pickaxe upgrades double pbux and the coal and iron ore
    ''' upgrades double obux.
    ''' </summary>
    Dim pbux As Double = 0.1
    Dim obux As Double = 1
    Dim cbux As Double = 8
    Dim mbux As Double = 47
    Dim vbux As Integer = 260

    Dim click As Boolean

    Private Sub TmrBux_Tick(sender As Object, e As EventArgs) Handles tmrBux.Tick
        ' At base rates, 10 pickaxes and 2 ores give 0.1 * 10 + 1 * 2 = 3 BPS.
        bps = pbux * pics + obux * ores + cbux * carts + mbux * mines + vbux * workers

        ' Each tick adds a hundredth of bps, so 100 ticks earn one full bps.
        bux += bps / 100

        lblBps.Text = bps & " BPS"
        lblBux.Text = Format(bux, 0) & " Bux"

        ' These checks are the only guard on purchases, and they run once per tick, comparing bux
        ' with each current price.
        If bux >= p Then
            btnPic.Enabled = True
        Else
            btnPic.Enabled = False
        End If

        If bux >= o Then
            btnOre.Enabled = True
        Else
            btnOre.Enabled = False
        End If

        If bux >= c Then
            btnCart.Enabled = True
        Else
            btnCart.Enabled = False
        End If

        If bux >= m Then
            btnMines.Enabled = True
        Else
            btnMines.Enabled = False
        End If

        If bux >= v Then
            btnVil.Enabled = True
        Else
            btnVil.Enabled = False
        End If

        If bux >= sp Then
            btnUpSP.Enabled = True
        Else
            btnUpSP.Enabled = False
        End If

        If bux >= coal Then
            btnUpC.Enabled = True
        Else
            btnUpC.Enabled = False
        End If

        If bux >= ip Then
            btnUpIP.Enabled = True
        Else
            btnUpIP.Enabled = False
        End If

        If bux >= io Then
            btnUPIO.Enabled = True
        Else
            btnUPIO.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Prices and images are not saved; prices come back from the counts in Form1_Load, and the
    ''' upgrade flags, set in My.Settings by the upgrade handlers, reach disk with this Save.
    ''' </summary>
    Private Sub TmrSave_Tick(sender As Object, e As EventArgs) Handles tmrSave.Tick
        My.Settings.bux = bux
        My.Settings.bps = bps
        My.Settings.pics = pics
        My.Settings.ores = ores
        My.Settings.carts = carts
        My.Settings.mines = mines
        My.Settings.workers = workers
        My.Settings.power = power
        My.Settings.picsClicked = picsClicked
        My.Settings.oresClicked = oresClicked

        My.Settings.Save()
    End Sub

    Private Sub BtnBreak_Click(sender As Object, e As EventArgs) Handles btnBreak.Click
        ' Power rises at the first click made while a count sits exactly on a listed value, and
        ' not again until that count changes.
        If pics = picsClicked Then
        ElseIf pics = 20 Or pics = 50 Or pics = 100 Or pics = 200 Or pics = 350 Then
            power += 1
        ElseIf pics = 500 Or pics = 1000 Then
            ' This adds 1% of the current bps. At 200 BPS, such a click adds 2 to power.
            power += bps * 0.01
        End If
        ' Stored on every click, so a listed count gives its bonus once; more clicks at 20
        ' pickaxes add nothing until the count moves.
        picsClicked = pics

        If ores = oresClicked Then
        ElseIf ores = 20 Or ores = 50 Or ores = 100 Or ores = 200 Or ores = 350 Then
            power += 1
        ElseIf ores = 500 Or ores = 1000 Then
            power += bps * 0.01
        End If
        oresClicked = ores

        ' Added after the power checks, so the click that raises power already earns the new
        ' value.
        bux += power
    End Sub

    Private Sub BtnPic_Click(sender As Object, e As EventArgs) Handles btnPic.Click
        ' Charged at the old price before the raise; the text then shows the next price.
        bux -= p

        p *= 1.15

        pics += 1

        btnPic.Text = "Upgrade Pickaxe" & vbCrLf & "Cost: " & p & vbCrLf & "Owned: " & pics
    End Sub

    Private Sub BtnOre_Click(sender As Object, e As EventArgs) Handles btnOre.Click
        bux -= o

        o *= 1.15

        ores += 1

        btnOre.Text = "Better Ore" & vbCrLf & "Cost: " & o & vbCrLf & "Owned: " & ores & vbCrLf
    End Sub

    Private Sub BtnCart_Click(sender As Object, e As EventArgs) Handles btnCart.Click
        bux -= c

        c *= 1.15

        carts += 1

        btnCart.Text = "Buy Minecart" & vbCrLf & "Cost: " & c & vbCrLf & "Owned: " & carts & vbCrLf
    End Sub

    Private Sub BtnMines_Click(sender As Object, e As EventArgs) Handles btnMines.Click
        bux -= m

        m *= 1.15

        mines += 1

        btnMines.Text = "Buy a Mine" & vbCrLf & "Cost: " & m & vbCrLf & "Owned: " & mines & vbCrLf
    End Sub

    Private Sub BtnVil_Click(sender As Object, e As EventArgs) Handles btnVil.Click
        bux -= v

        v *= 1.15

        workers += 1

        btnVil.Text = "Buy a Worker" & vbCrLf & "Cost: " & v & vbCrLf & "Owned: " & workers

    End Sub

    Private Sub BtnUpSP_Click(sender As Object, e As EventArgs) Handles btnUpSP.Click
        bux -= sp

        ' Doubles the pickaxe rate, 0.1 to 0.2 per pickaxe, or to 0.4 with the iron pickaxe too.
        pbux *= 2

        btnPic.Image = My.Resources.stonepick

        ' The bought button hides and the upgrades below it move up 60 pixels to close the gap;
        ' Form1_Load repeats the same shifts for each saved flag.
        btnUpSP.Visible = False
        My.Settings.stonepic = True

        btnUpC.Top -= 60
        btnUpIP.Top -= 60
        btnUPIO.Top -= 60
    End Sub

    Private Sub BtnUpC_Click(sender As Object, e As EventArgs) Handles btnUpC.Click
        bux -= coal

        ' Doubles the ore rate, 1 to 2 per ore, or to 4 with the iron ore upgrade too.
        obux *= 2

        btnBreak.BackgroundImage = My.Resources.coal

        btnOre.Image = My.Resources.coal1

        btnUpC.Visible = False
        My.Settings.coal = True

        btnUpIP.Top -= 60
        btnUPIO.Top -= 60

    End Sub

    Private Sub BtnUpIP_Click(sender As Object, e As EventArgs) Handles btnUpIP.Click
        bux -= ip

        pbux *= 2

        btnPic.Image = My.Resources.ironpic64

        btnUpIP.Visible = False
        My.Settings.ironpic = True

        ' Only the iron ore button sits below this one, so only it moves up.
        btnUPIO.Top -= 60
    End Sub

    Private Sub BtnUPIO_Click(sender As Object, e As EventArgs) Handles btnUPIO.Click
        bux -= io

        obux *= 2

        btnBreak.BackgroundImage = My.Resources.ironorebreak

        btnOre.Image = My.Resources.ironore1

        btnUPIO.Visible = False
        My.Settings.iron = True

    End Sub


    Private Sub btnBreak_MouseUp(sender As Object, e As MouseEventArgs) Handles btnBreak.MouseUp
        lblClick.Visible = False
    End Sub

    Private Sub BtnBreak_MouseDown(sender As Object, e As MouseEventArgs) Handles btnBreak.MouseDown
        ' MouseDown fires before Click, so on a click that raises power the label shows the value
        ' from before the rise.
        lblClick.Text = "+" & power

        lblClick.Visible = True


    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bux = My.Settings.bux
        bps = My.Settings.bps
        pics = My.Settings.pics
        ores = My.Settings.ores
        carts = My.Settings.carts
        mines = My.Settings.mines
        workers = My.Settings.workers
        power = My.Settings.power
        picsClicked = My.Settings.picsClicked
        oresClicked = My.Settings.oresClicked

        ' Each producer bought raised its cost by 15%, so the costs are rebuilt from the loaded
        ' counts and shown on the buttons as the buy handlers show them.
        For i = 1 To pics
            p *= 1.15
        Next
        For i = 1 To ores
            o *= 1.15
        Next
        For i = 1 To carts
            c *= 1.15
        Next
        For i = 1 To mines
            m *= 1.15
        Next
        For i = 1 To workers
            v *= 1.15
        Next
        btnPic.Text = "Upgrade Pickaxe" & vbCrLf & "Cost: " & p & vbCrLf & "Owned: " & pics
        btnOre.Text = "Better Ore" & vbCrLf & "Cost: " & o & vbCrLf & "Owned: " & ores & vbCrLf
        btnCart.Text = "Buy Minecart" & vbCrLf & "Cost: " & c & vbCrLf & "Owned: " & carts & vbCrLf
        btnMines.Text = "Buy a Mine" & vbCrLf & "Cost: " & m & vbCrLf & "Owned: " & mines & vbCrLf
        btnVil.Text = "Buy a Worker" & vbCrLf & "Cost: " & v & vbCrLf & "Owned: " & workers

        ' Each flag block redoes its upgrade handler's effects except the charge; the order is
        ' free, since doublings and 60-pixel shifts add up the same either way.
        If My.Settings.coal = True Then
            obux *= 2

            btnBreak.BackgroundImage = My.Resources.coal

            btnOre.Image = My.Resources.coal1

            btnUpC.Visible = False
            My.Settings.coal = True

            btnUpIP.Top -= 60
            btnUPIO.Top -= 60
        End If

        If My.Settings.iron = True Then
            obux *= 2

            btnBreak.BackgroundImage = My.Resources.ironorebreak

            btnOre.Image = My.Resources.ironore1

            btnUPIO.Visible = False
            My.Settings.iron = True
        End If

        If My.Settings.stonepic = True Then
            pbux *= 2

            btnPic.Image = My.Resources.stonepick

            btnUpSP.Visible = False
            My.Settings.stonepic = True

            btnUpC.Top -= 60
            btnUpIP.Top -= 60
            btnUPIO.Top -= 60
        End If

        If My.Settings.ironpic = True Then
            pbux *= 2

            btnPic.Image = My.Resources.ironpic64

            btnUpIP.Visible = False
            My.Settings.ironpic = True

            btnUPIO.Top -= 60
        End If
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' End stops at once, so the game is copied into the settings and saved first.
            TmrSave_Tick(sender, e)
            End
        End If
    End Sub

    Private Sub LblReset_Click(sender As Object, e As EventArgs) Handles lblReset.Click
        ' The first argument is the message text and the second the caption.
        Dim result As Integer = MessageBox.Show("Reset User Data", "Are You Sure?", MessageBoxButtons.YesNo)

        If result = DialogResult.No Then
        ElseIf result = DialogResult.Yes Then
            ' vbEmpty is 0 here and Nothing gives False for the Boolean flags, so these match the
            ' fields' declared defaults, with power back at 1.
            My.Settings.bux = vbEmpty
            My.Settings.bps = vbEmpty
            My.Settings.pics = vbEmpty
            My.Settings.ores = vbEmpty
            My.Settings.carts = vbEmpty
            My.Settings.mines = vbEmpty
            My.Settings.workers = vbEmpty
            My.Settings.power = 1
            My.Settings.picsClicked = vbEmpty
            My.Settings.oresClicked = vbEmpty
            My.Settings.iron = Nothing
            My.Settings.ironpic = Nothing
            My.Settings.coal = Nothing
            My.Settings.stonepic = Nothing
            ' The live fields, doubled rates and moved buttons are not cleared here; only a new
            ' start of the form returns them to their declared values.
            Application.Restart()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Adds 100000 bux at once; the buy buttons follow on the next bux tick, and the sum is
        ' saved with the next save tick.
        bux += 100000
    End Sub
End Class
