' Plays Form1 as a player does: buttons pressed with PerformClick, the picture and the "." label
' clicked through Control.OnClick, the timers left to run while the test pumps Application.DoEvents.
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new GameTests for each Fact, so every test gets its own Form1 starting from
    ''' zero burns.
    ''' </summary>
    Private ReadOnly game As New Form1()

    Public Sub New()
        ' Show creates the window and its controls, and DoEvents lets the queued startup messages
        ' run, so each test begins on the ready game screen.
        game.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Close runs the form's closing path; Dispose then frees the window even if closing left
        ' it alive.
        game.Close()
        game.Dispose()
    End Sub

    Private Shared Sub Click(target As Control)
        ' OnClick is protected, so reflection is used to raise the Click event on a PictureBox or
        ' Label, which have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    Private Shared Function WaitFor(done As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim clock = Diagnostics.Stopwatch.StartNew()
        ' Events and timer ticks only fire while messages are pumped, so the loop alternates
        ' DoEvents with a 10 ms sleep until the condition holds or the time limit passes.
        While Not done() AndAlso clock.Elapsed.TotalSeconds < seconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' The condition is checked once more after the loop, so a timeout still reports the state
        ' at the moment of giving up.
        Return done()
    End Function

    ' Presses a button and returns the caption of the message box it opens, closing that box.
    Private Function MessageBoxCaption(button As Button) As String
        Dim caption As String = Nothing
        ' PerformClick blocks while the message box is open, but the box's own message loop still
        ' delivers this timer's ticks, which is how the box gets read and closed.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        ' Every open form other than the game is taken to be the
                                        ' message box; only the first one found is closed.
                                        If box IsNot game Then
                                            caption = box.Text
                                            box.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        ' If no box opened, the click returns before the first tick, the timer is disposed unused
        ' and Nothing is returned.
        closer.Dispose()
        Return caption
    End Function

    Private Sub OpenAdmin()
        ' Clicking Label3 reveals the hidden Button1, which opens the admin panel, so the two
        ' steps must come in this order.
        Click(game.Label3)
        game.Button1.PerformClick()
    End Sub

    ' Gets burns from the admin panel's Add Cash, then walks back to the game and into the shop.
    Private Sub ShopWith(cash As Integer)
        OpenAdmin()
        game.MoreCash.Text = cash.ToString()
        game.AddCash.PerformClick()
        ' BackButton leaves the admin panel for the game screen, and from there Shop opens the
        ' shop.
        game.BackButton.PerformClick()
        game.Shop.PerformClick()
    End Sub

    <Fact>
    Public Sub Start()
        Assert.Equal("Burn T series Game!", game.Text)
        Assert.Equal("T-Series Burnt: 0", game.TBurned.Text)
        Assert.True(game.Shop.Visible)
        For Each picture In {game.PictureBox1, game.PictureBox2, game.PictureBox3}
            Assert.True(picture.Visible)
            Assert.NotNull(picture.Image)
        Next
    End Sub

    <Fact>
    Public Sub Burn()
        Dim start = game.PictureBox1.Location
        Click(game.PictureBox1)
        ' The count only ever moves by one, which proves this second click did not start a second
        ' burn.
        Click(game.PictureBox1) ' ignored while the picture is still burning
        Assert.True(WaitFor(Function() game.TBurned.Text <> "T-Series Burnt: 0"))
        Assert.Equal("T-Series Burnt: 1", game.TBurned.Text)
        ' The picture ends the burn back where it started.
        Assert.Equal(start, game.PictureBox1.Location)
    End Sub

    <Fact>
    Public Sub ShopAndBack()
        game.Shop.PerformClick()
        Assert.False(game.PictureBox1.Visible)
        Assert.True(game.ShopSign.Visible)
        Assert.True(game.IncreaseBurn.Visible)
        game.BackButton.PerformClick()
        Assert.True(game.PictureBox1.Visible)
        Assert.False(game.ShopSign.Visible)
    End Sub

    <Fact>
    Public Sub BuyBurnValue()
        ShopWith(5)
        ' Five burns buy one level at price 5, leaving 0 burns, and the next price shows as 8.
        game.IncreaseBurn.PerformClick()
        Assert.Equal("Burn Value: 2", game.BurnValue.Text)
        Assert.Equal("Price: 8", game.BurnPrice.Text)
        Assert.Equal("T-Series Burnt: 0", game.TBurned.Text)
        game.IncreaseBurn.PerformClick() ' too few burns
        Assert.Equal("Burn Value: 2", game.BurnValue.Text)
        Assert.Equal("T-Series Burnt: 0", game.TBurned.Text)
    End Sub

    <Fact>
    Public Sub BuySpeed()
        ' The first speed level costs 3365776 − 3365738 = 38 burns.
        ShopWith(3365776)
        game.IncreaseSpeed.PerformClick()
        Assert.Equal("Speed Modifier: 2", game.SpeedValue.Text)
        Assert.Equal("Price: 114", game.SpeedPrice.Text)
        Assert.Equal("T-Series Burnt: 3365738", game.TBurned.Text)
        ' Ten more purchases reach the cap of 12 and leave 2 burns, so one burn afterwards should
        ' show 3.
        For buy = 3 To 12
            game.IncreaseSpeed.PerformClick()
        Next
        Assert.Equal("Speed Modifier: 12", game.SpeedValue.Text)
        Assert.Equal("MAXED", game.SpeedPrice.Text)
        game.BackButton.PerformClick()
        Click(game.PictureBox1) ' burns at full speed
        Assert.True(WaitFor(Function() game.TBurned.Text <> "T-Series Burnt: 2"))
        Assert.Equal("T-Series Burnt: 3", game.TBurned.Text)
    End Sub

    <Fact>
    Public Sub BuyGenerator()
        ' 2351 burns buy exactly one generator, leaving 0; the next price, 9404, is four times
        ' that.
        ShopWith(2351)
        game.IncreaseGens.PerformClick()
        Assert.Equal("Burn Gens: 1", game.GensLabel.Text)
        Assert.Equal("Price: 9404", game.GenPrice.Text)
        Assert.Equal("T-Series Burnt: 0", game.TBurned.Text)
        ' Within two seconds the first change to the count must be a jump straight from 0 to 145.
        Assert.True(WaitFor(Function() game.TBurned.Text <> "T-Series Burnt: 0", 2))
        Assert.Equal("T-Series Burnt: 145", game.TBurned.Text)
    End Sub

    <Fact>
    Public Sub HelpButtons()
        game.Shop.PerformClick()
        For Each help In {game.WBurn, game.WSpeed, game.WGens}
            Assert.Equal("???", MessageBoxCaption(help))
        Next
    End Sub

    <Fact>
    Public Sub AdminMenu()
        Assert.False(game.Button1.Visible)
        Click(game.Label3)
        Assert.True(game.Button1.Visible)
        game.Button1.PerformClick()
        Assert.True(game.AddCash.Visible)
        Assert.True(game.maxall.Visible)
        Assert.False(game.PictureBox1.Visible)
        game.BackButton.PerformClick()
        Assert.False(game.AddCash.Visible)
        Assert.True(game.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub AdminAddCash()
        OpenAdmin()
        game.MoreCash.Text = "500"
        game.AddCash.PerformClick()
        Assert.Equal("T-Series Burnt: 500", game.TBurned.Text)
        ' An empty box and a value above Int32.MaxValue (2147483647) must both leave the total
        ' unchanged.
        For Each wrong In {"", "3000000000"}
            game.MoreCash.Text = wrong
            game.AddCash.PerformClick()
            Assert.Equal("T-Series Burnt: 500", game.TBurned.Text)
        Next
    End Sub

    <Fact>
    Public Sub AdminAddBurnValue()
        OpenAdmin()
        game.BurnValBox.Text = "4"
        game.AddBurnVal.PerformClick()
        Assert.Equal("Burn Value: 5", game.BurnValue.Text)
        Assert.Equal("Price:  5", game.BurnPrice.Text)
        ' 5 + 2147483642 lands exactly on Int32.MaxValue, and the price then reads MODDED.
        game.BurnValBox.Text = "2147483642"
        game.AddBurnVal.PerformClick()
        Assert.Equal("Burn Value: 2147483647", game.BurnValue.Text)
        Assert.Equal("MODDED", game.BurnPrice.Text)
        game.BurnValBox.Text = ""
        game.AddBurnVal.PerformClick()
        Assert.Equal("Burn Value: 2147483647", game.BurnValue.Text)
    End Sub

    <Fact>
    Public Sub AdminAddSpeed()
        OpenAdmin()
        game.SpeedIncBox.Text = "3"
        game.AddSpeedVal.PerformClick()
        Assert.Equal("Speed Modifier: 4", game.SpeedValue.Text)
        ' 4 + 9 = 13 goes past the cap of 12, so the request is refused with a "Too much!" box and
        ' the level stays 4.
        game.SpeedIncBox.Text = "9"
        Assert.Equal("Too much!", MessageBoxCaption(game.AddSpeedVal))
        Assert.Equal("Speed Modifier: 4", game.SpeedValue.Text)
        game.SpeedIncBox.Text = ""
        game.AddSpeedVal.PerformClick()
        Assert.Equal("Speed Modifier: 4", game.SpeedValue.Text)
    End Sub

    <Fact>
    Public Sub AdminMaxAll()
        OpenAdmin()
        ' Max all raises the speed to the cap of 12 and sets both burn value and the total to
        ' Int32.MaxValue.
        game.maxall.PerformClick()
        Assert.Equal("Speed Modifier: 12", game.SpeedValue.Text)
        Assert.Equal("Burn Value: 2147483647", game.BurnValue.Text)
        Assert.Equal("T-Series Burnt: 2147483647", game.TBurned.Text)
        Assert.Equal("Burn Gens: 3", game.GensLabel.Text)
        For Each price In {game.SpeedPrice, game.BurnPrice, game.GenPrice}
            Assert.Equal("MODDED", price.Text)
        Next
    End Sub
End Class
