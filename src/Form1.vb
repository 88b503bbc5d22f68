''' <summary>
''' A clicker game run entirely from this form, where clicking PictureBox1 throws it and each
''' finished throw adds BurnVal to the running total TBurnt. Timer1 moves the picture in small
''' steps. Timer2 ends the throw after a delay that shrinks as SpeedModifier grows, then restores
''' the picture and pays out. The shop spends TBurnt on burn value, speed and generators, and each
''' generator shortens Timer3's period so it pays GenAdd more often. A hidden admin panel, revealed
''' through Label3 and Button1, writes these fields directly, and screens are switched only by
''' toggling control visibility.
''' </summary>
Class Form1

    ''' <summary>
    ''' Cleared when a throw starts and set again by Timer2_Tick or ShowGame, so clicks during a
    ''' throw cannot restart the timers.
    ''' </summary>
    Dim PictureClickable As Boolean = True
    Dim P1Position As Point
    ''' <summary>
    ''' Long, so payouts can pass Integer.MaxValue without overflow; every cap in the form compares
    ''' against Integer.MaxValue instead.
    ''' </summary>
    Dim TBurnt As Long = 0
    ''' <summary>
    ''' True while the shop screen is open; PictureBox1 clicks are ignored then.
    ''' </summary>
    Dim InShop = False
    Dim BurnIncPrice As Integer = 5
    Dim BurnVal As Long = 1

    ''' <summary>
    ''' Tripled by CalcSpeed after each purchase: 38, 114, 342 and so on.
    ''' </summary>
    Dim SpeedIncPrice As Integer = 38
    Dim XSpeed As Integer = 2
    Dim YSpeed As Integer = 1
    Dim SpeedModifier As Integer = 1
    Dim SpeedMax As Boolean = False

    Dim BurnMax As Boolean = False

    Dim GenMax As Boolean = False
    ''' <summary>
    ''' Ranges from 0 to 3; GenFunction runs only after it has reached at least 1, so its division
    ''' never sees zero.
    ''' </summary>
    Dim GenCount As Integer = 0
    Dim GenIncPrice As Integer = 2351
    Dim GenAdd As Integer = 145

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Runs every 10 ms during a throw, moving the picture left by XSpeed and down by YSpeed
        ' pixels.
        PictureBox1.Location = New Point(PictureBox1.Location.X - XSpeed, PictureBox1.Location.Y + YSpeed)

    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click

        If PictureClickable = True Then
            If InShop = False Then
                ' The return point is Label2's location, not the picture's, so every throw ends
                ' with PictureBox1 placed where Label2 sits.
                P1Position = Label2.Location
                Timer1.Interval = 10
                Timer1.Enabled = True
                ' The throw length is 3000 ms at modifier 1, 1500 at 2 and 250 at 12; a fractional
                ' result such as 3000/7 = 428.57 is rounded to 429.
                Timer2.Interval = 3000 / SpeedModifier
                Timer2.Enabled = True
                PictureClickable = False
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        Timer1.Enabled = False
        Timer2.Enabled = False
        PictureClickable = True
        PictureBox1.Location = P1Position
        ' The cap is checked before adding, so the last payout can carry TBurnt past
        ' Integer.MaxValue once; after that, payouts stop for good.
        If TBurnt >= Integer.MaxValue Then
            BurnMax = True
        End If
        If BurnMax = False Then
            TBurnt += BurnVal
        End If

        TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
    End Sub


    Public Sub DeleteGame()
        ' Shop_Click sets InShop before calling this, so the game controls are hidden only on the
        ' way into the shop.
        If InShop Then
            Label3.Visible = False
            Timer1.Enabled = False
            Timer2.Enabled = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            Shop.Visible = False
            TBurned.Visible = False


        End If


    End Sub
    Public Sub DeleteShop()
        WGens.Visible = False
        WBurn.Visible = False
        WSpeed.Visible = False
        ShopSign.Visible = False
        BurnPrice.Visible = False
        BurnValue.Visible = False
        IncreaseBurn.Visible = False
        SpeedPrice.Visible = False
        SpeedValue.Visible = False
        IncreaseSpeed.Visible = False
        GenPrice.Visible = False
        GensLabel.Visible = False
        IncreaseGens.Visible = False
    End Sub
    Public Sub ShowShop()
        GenPrice.Visible = True
        GensLabel.Visible = True
        IncreaseGens.Visible = True
        WGens.Visible = True
        WBurn.Visible = True
        WSpeed.Visible = True
        BackButton.Visible = True
        ShopSign.Visible = True
        BurnPrice.Visible = True
        BurnValue.Visible = True
        IncreaseBurn.Visible = True
        SpeedPrice.Visible = True
        SpeedValue.Visible = True
        IncreaseSpeed.Visible = True
    End Sub
    Public Sub ShowGame()
        Label3.Visible = True

        Timer1.Enabled = False
        Timer2.Enabled = False
        PictureClickable = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        Shop.Visible = True
        TBurned.Visible = True
        BackButton.Visible = False

    End Sub


    Private Sub Shop_Click(sender As Object, e As EventArgs) Handles Shop.Click
        P1Position = PictureBox1.Location
        InShop = True

        DeleteGame()
        ShowShop()
    End Sub

    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        ' ShowGame hides BackButton and DeleteShop never touches it, so this call order leaves it
        ' hidden. Timer2 was stopped on leaving, so a throw cut short by the shop pays nothing.
        InShop = False
        ShowGame()
        DeleteShop()
        PictureBox1.Location = P1Position

        'admin delete

        MoreCash.Visible = False
        AddCash.Visible = False
        maxall.Visible = False
        AddBurnVal.Visible = False
        AddSpeedVal.Visible = False
        SpeedIncBox.Visible = False
        BurnValBox.Visible = False

    End Sub

    Public Sub CalcBurnPrice()
        ' BurnMax is shared with the payout cap in Timer2_Tick, so reaching either limit also ends
        ' burn upgrades.
        If BurnVal >= Integer.MaxValue Then
            BurnMax = True

            BurnPrice.Text = "MAXED"
        End If

        If BurnMax = False Then
            ' The half is a floating division rounded to even on assignment, so the price runs 5,
            ' 8, 12, 18, 27, 40 (40.5 rounds down).
            BurnIncPrice = BurnIncPrice + BurnIncPrice / 2
            BurnPrice.Text = "Price: " + BurnIncPrice.ToString
        End If


    End Sub
    Public Sub CalcSpeed()

        If SpeedMax = False Then
            SpeedIncPrice = SpeedIncPrice * 3
            SpeedPrice.Text = "Price: " + SpeedIncPrice.ToString
            ' The speeds are the starting ones times the modifier, so XSpeed is 4 at modifier 2,
            ' 6 at modifier 3 and 24 at 12, and the picture takes the same path, faster.
            YSpeed = 1 * SpeedModifier
            XSpeed = 2 * SpeedModifier
        End If
        ' Checked after the increment and the price update, so the purchase that reaches 12 still
        ' triples the price before the text becomes MAXED.
        If SpeedModifier >= 12 Then
            SpeedMax = True

            SpeedPrice.Text = "MAXED"
        End If



    End Sub
    Private Sub IncreaseBurn_Click(sender As Object, e As EventArgs) Handles IncreaseBurn.Click

        If BurnMax = False Then
            ' Any TBurnt below the price leaves every value unchanged.
            If TBurnt >= BurnIncPrice Then
                TBurnt -= BurnIncPrice
                BurnVal += 1
                BurnValue.Text = "Burn Value: " + BurnVal.ToString
                TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
                'Recalc Burn Price
                CalcBurnPrice()
            Else
                'Nothing happens
            End If
        End If
    End Sub

    Private Sub IncreaseSpeed_Click(sender As Object, e As EventArgs) Handles IncreaseSpeed.Click
        If SpeedMax = False Then
            If TBurnt >= SpeedIncPrice Then
                TBurnt -= SpeedIncPrice
                If SpeedMax = False Then

                    SpeedModifier += 1
                    SpeedValue.Text = "Speed Modifier: " + SpeedModifier.ToString
                    TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
                    'Recalc Speed Price
                    CalcSpeed()

                Else
                    'Nothing Happens

                End If
            Else
                'nothing happens

            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        P1Position = PictureBox1.Location

        ' The panel stays reachable through Label3_Click, which shows this button again.
        Button1.Visible = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        Shop.Visible = False
        TBurned.Visible = False

        AddCash.Visible = True
        MoreCash.Visible = True
        BackButton.Visible = True
        maxall.Visible = True

        AddBurnVal.Visible = True
        AddSpeedVal.Visible = True
        SpeedIncBox.Visible = True
        BurnValBox.Visible = True

    End Sub

    Private Sub AddCash_Click(sender As Object, e As EventArgs) Handles AddCash.Click
        Dim Moar As Integer
        ' Text that is empty, not a number or outside the Integer range adds nothing.
        If Integer.TryParse(MoreCash.Text, Moar) = False Then
            Exit Sub
        End If
        ' TryParse accepts negative numbers, so this can also lower TBurnt below zero.
        TBurnt += Moar

        TBurned.Text = "T-Series Burnt: " + TBurnt.ToString

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Button1.Visible = True
    End Sub

    Private Sub maxall_Click(sender As Object, e As EventArgs) Handles maxall.Click

        ' CalcSpeed sets XSpeed to 24 and YSpeed to 12 and marks speed as maxed; the price texts
        ' it writes are then overwritten with MODDED below.
        SpeedModifier = 12
        CalcSpeed()

        BurnVal = Integer.MaxValue
        CalcBurnPrice()

        TBurnt = Integer.MaxValue

        ' CalcGens quadruples the price once and sets GenMax; the Timer3 interval becomes 1000/3,
        ' rounded to 333 ms.
        GenCount = 3
        CalcGens()
        GenFunction()

        GensLabel.Text = "Burn Gens: " + GenCount.ToString
        TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
        BurnValue.Text = "Burn Value: " + BurnVal.ToString
        SpeedValue.Text = "Speed Modifier: " + SpeedModifier.ToString


        SpeedPrice.Text = "MODDED"
        BurnPrice.Text = "MODDED"
        GenPrice.Text = "MODDED"

    End Sub

    Private Sub WBurn_Click(sender As Object, e As EventArgs) Handles WBurn.Click
        MsgBox("Burn modifier: Increases how much you get from burning T-Series!", vbOKOnly, "???")

    End Sub

    Private Sub WSpeed_Click(sender As Object, e As EventArgs) Handles WSpeed.Click
        MsgBox("Speed modifier: Increases how fast you can burn T-Series!", vbOKOnly, "???")

    End Sub

    Private Sub WGens_Click(sender As Object, e As EventArgs) Handles WGens.Click
        MsgBox("Buy a generator To generate burns every second! The more you have faster you get!", vbOKOnly, "???")
    End Sub

    Sub CalcGens()
        If GenMax = False Then
            ' Each purchase quadruples the price: 2351, 9404, 37616, 150464.
            GenIncPrice = GenIncPrice * 4
            GenPrice.Text = "Price: " + GenIncPrice.ToString
            GensLabel.Text = "Burn Gens: " + GenCount.ToString
            GenFunction()
        End If
        If GenCount >= 3 Then
            GenPrice.Text = "MAX"
            GenMax = True
        End If
    End Sub

    Sub GenFunction()
        ' One generator ticks every 1000 ms, two every 500 ms and three every 333 ms. At GenAdd
        ' 145, three generators yield about 435 per second.
        Timer3.Interval = 1000 / GenCount
        Timer3.Enabled = True
    End Sub

    Private Sub IncreaseGens_Click(sender As Object, e As EventArgs) Handles IncreaseGens.Click
        If GenMax = False Then
            If TBurnt >= GenIncPrice Then
                TBurnt -= GenIncPrice
                GenCount += 1
                CalcGens()
                GensLabel.Text = "Burn Gens: " + GenCount.ToString
                TBurned.Text = "T-Series Burnt: " + TBurnt.ToString

            End If
        End If
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' Like Timer2_Tick, this stops adding once TBurnt reaches the cap, so the total never
        ' grows past one step beyond Integer.MaxValue.
        If TBurnt < Integer.MaxValue Then

            TBurnt += GenAdd
            TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
        End If
    End Sub

    Private Sub AddSpeedVal_Click(sender As Object, e As EventArgs) Handles AddSpeedVal.Click
        Dim toAdd As Integer
        If Integer.TryParse(SpeedIncBox.Text, toAdd) = False Then
            Exit Sub
        End If
        Dim CanMod As Boolean = False
        ' Only the new total is bounded, to 1 through 12; the change itself may be negative.
        ' XSpeed and YSpeed are set only in CalcSpeed, so here only the next throw's Timer2
        ' interval changes.
        If toAdd + SpeedModifier > 12 Then
            MsgBox("You can have max 12 modifiers!", vbOKOnly, "Too much!")
            CanMod = True
        End If
        ' PictureBox1_Click divides by the modifier, so it stays at least 1.
        If toAdd + SpeedModifier < 1 Then
            CanMod = True
        End If

        If CanMod = False Then
            SpeedModifier += toAdd
            TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
            SpeedValue.Text = "Speed Modifier: " + SpeedModifier.ToString
            If SpeedModifier = 12 Then
                SpeedMax = True
                SpeedPrice.Text = "MODDED"
            End If

        End If
    End Sub

    Private Sub AddBurnVal_Click(sender As Object, e As EventArgs) Handles AddBurnVal.Click
        Dim toadd As Integer
        If Integer.TryParse(BurnValBox.Text, toadd) = False Then
            Exit Sub
        End If
        BurnVal += toadd
        TBurned.Text = "T-Series Burnt: " + TBurnt.ToString
        BurnValue.Text = "Burn Value: " + BurnVal.ToString

        ' Only an exact hit on Integer.MaxValue sets BurnMax here; Timer2_Tick and
        ' IncreaseBurn_Click both stop adding to values once BurnMax is set.
        If BurnVal = Integer.MaxValue Then
            BurnMax = True
            BurnPrice.Text = "MODDED"
        End If
    End Sub
End Class
