''' <summary>
''' Checks the start window: that it is the application's main form, what it shows, and how its
''' Start button deals a new game and opens the board. The nested Program class exposes members of
''' My.MyApplication, so the main form and shutdown mode can be read without running the
''' application. Each test calls Game.Reset first. Once Start has run, the dealt game is read back
''' through the shared Module1 globals and the board's controls.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Subclassing gives access to the protected OnCreateMainForm, MainForm and ShutdownStyle.
    ''' </summary>
    Private Class Program
        Inherits My.MyApplication
        Function MainFormMade() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
        Function EndsWith() As Microsoft.VisualBasic.ApplicationServices.ShutdownMode
            Return ShutdownStyle
        End Function
    End Class

    <Fact>
    Sub StartWindowIsTheMainFormAndTheProgramOutlivesIt()
        Game.Reset()
        Dim program As New Program
        Dim window = DirectCast(program.MainFormMade(), start)
        window.Show()
        ' AfterAllFormsClose keeps the program running when the start window disposes itself as
        ' the board opens.
        Assert.Equal(Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose, program.EndsWith())
        Assert.NotNull(window.PictureBox1.Image)
        Assert.Equal({"2", "3", "4"}, window.numberplayer.Items.Cast(Of String)())
        Assert.Equal({"Player 1", "Player 2", "Player 3", "Player 4"}, {window.namej1.Text, window.namej2.Text, window.namej3.Text, window.namej4.Text})
        Assert.Equal(10D, window.lenghtgame.Value)
        Assert.Equal("Start", window.Button1.Text)
        Assert.Equal("Who made this game ?", window.Button2.Text)
        window.Close()
    End Sub

    <Fact>
    Sub PlayerCountShowsThatManyNamesAndPawns()
        Game.Reset()
        Dim window = Forms.start
        window.Show()
        For players = 2 To 4
            window.numberplayer.SelectedItem = players.ToString
            ' Choosing a count shows exactly that many name boxes and pawns.
            Assert.Equal(players, {window.namej1, window.namej2, window.namej3, window.namej4}.Count(Function(c) c.Visible))
            Assert.Equal(players, {window.p1pion, window.p2pion, window.p3pion, window.p4pion}.Count(Function(c) c.Visible))
        Next
    End Sub

    <Fact>
    Sub StartWithoutAPlayerCountOnlyAsksForIt()
        Game.Reset()
        Forms.start.Show()
        Dim messages = Answer(Sub() Forms.start.Button1.PerformClick())
        Assert.Equal({"Please select the number of players"}, messages)
        ' Without a count nothing is dealt: there are no players, the holdings are empty and the
        ' board stays hidden.
        Assert.Equal(0, nbjoueurs)
        Assert.Empty(assetsj1)
        Assert.False(Forms.plateau.Visible)
        Assert.True(Forms.start.Visible)
    End Sub

    <Theory>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Sub StartDealsNamesAndOpensTheBoard(ByVal players As Integer)
        Game.Reset()
        Dim window = Forms.start
        window.Show()
        window.numberplayer.SelectedItem = players.ToString
        ' Only the first two names are set, since every count uses at least two seats.
        window.namej1.Text = "Ann"
        window.namej2.Text = "Bob"
        window.Button1.PerformClick()
        Dim board = Forms.plateau
        Assert.True(window.IsDisposed)
        Assert.True(board.Visible)
        Assert.True(board.findujeu.Enabled)
        ' 600000 ms is ten minutes.
        Assert.Equal(600000, board.findujeu.Interval)
        Assert.Equal(players, board.panneau.TabPages.Count)
        Assert.Equal("Ann", board.panneau.TabPages(0).Text)
        Assert.Equal("Bob", board.panneau.TabPages(1).Text)
        Dim hands = {assetsj1, assetsj2, assetsj3, assetsj4}
        For seat = 0 To 3
            Dim total = hands(seat).Cast(Of Integer)().Take(4).Sum()
            ' Each seat in play is dealt six shares in all, and its pawn shows on square 0. Unused
            ' seats get no shares and their pawns stay hidden.
            Assert.Equal(If(seat < players, 6, 0), total)
            Dim pawn = DirectCast({positionj1, positionj2, positionj3, positionj4}(seat)(0), PictureBox)
            Assert.Equal(seat < players, pawn.Visible)
        Next
        For Each remaining In {stockjaune, stockvert, stockbleu, stockrouge}
            Assert.InRange(remaining, 0, stockdepart)
        Next
        Assert.DoesNotContain(0.0F, {valuejaune, valuevert, valuebleu, valuerouge})
        ' Every seat starts with §0, and equal cash keeps seat order, so Ann ranks first.
        Assert.StartsWith("Ann : §0 (§", board.rank1.Text)
        ' The first turn goes to a seat between 1 and the player count, and that seat's tab is
        ' selected.
        Assert.InRange(tour, 1, players)
        Assert.Equal(tour - 1, board.panneau.SelectedIndex)
        Assert.Equal("Roll the dice", board.play.Text)
    End Sub

    <Fact>
    Sub AboutWindowOpensClosesAndOpensAgain()
        Game.Reset()
        Forms.start.Show()
        Forms.start.Button2.PerformClick()
        Dim first = Forms.about
        Assert.True(first.Visible)
        Assert.Equal("Subprime Party", first.Label1.Text)
        ' The about window disposes when closed, and Forms.about then gives a new one.
        first.Button1.PerformClick()
        Assert.True(first.IsDisposed)
        Forms.start.Button2.PerformClick()
        Assert.True(Forms.about.Visible)
    End Sub
End Class
