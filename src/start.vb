''' <summary>
''' Sets up a new game from the start window. When the window loads, it fills four per-player
''' position lists with the board's square pictures. On confirmation it checks the chosen player
''' count and configures the board form: the game timer, the player tabs and the starting pawns. It
''' then hands control to the board. start_Load must run before Button1_Click, because the click
''' reads index 0 of each list. The player-count combo box decides which name boxes and pawns are
''' shown and which setup branch runs, and shared values such as nbjoueurs, tour and stockdepart are
''' written here.
''' </summary>
Public Class start
    ''' <summary>
    ''' Scratch reference reused to reach each player's first square picture before making it
    ''' visible.
    ''' </summary>
    Dim P As PictureBox
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text itself is checked rather than the selected index, so anything that is not
        ' exactly "2", "3" or "4" stops the setup before randomvalue runs.
        If numberplayer.Text <> "2" And numberplayer.Text <> "3" And numberplayer.Text <> "4" Then
            MsgBox("Please select the number of players")
            Exit Sub
        Else
            randomvalue()
        End If
        ' Minutes are converted to milliseconds, so a value of 10 gives an interval of 600000.
        plateau.findujeu.Interval = lenghtgame.Value * 60000 'the game length in minutes
        plateau.findujeu.Enabled = True
        Select Case Me.numberplayer.Text
            Case "2"
                nbjoueurs = 2
                ' Rnd returns a value from 0 up to but not including 1, so Rnd()*2+1 lies from 1
                ' up to 3 and Int gives 1 or 2. For example, 0.7 becomes 2.4 and then 2.
                tour = Int(Rnd() * 2 + 1)
                ' The share stock of each colour grows with the player count: 5, 10 and then 15.
                stockdepart = 5 ' shares of each colour
                ' Called with the same player count stored in nbjoueurs; stockdepart is already
                ' set by this point.
                repartitionactifs(2)
                With plateau
                    ' Page 3 is removed first. Removing page 2 first would shift the fourth page
                    ' down to index 2, and RemoveAt(3) would then be out of range.
                    .panneau.TabPages.RemoveAt(3) ' the 4 player's page is delete
                    .panneau.TabPages.RemoveAt(2) ' idem for the 3 player
                    .panneau.TabPages(0).Text = Me.namej1.Text ' the tabname on the plateau window with name of players
                    .panneau.TabPages(1).Text = Me.namej2.Text ' idem
                    ' Index 0 of each list is the player's first square, added in start_Load, so
                    ' showing it puts the pawn on its start square.
                    P = positionj1(0)
                    P.Visible = True ' show the pion at the start position
                    P = positionj2(0)
                    P.Visible = True
                End With

            Case "3"
                nbjoueurs = 3
                ' Same formula as the two-player case, giving a starting player from 1 to 3.
                tour = Int(Rnd() * 3 + 1)
                stockdepart = 10
                repartitionactifs(3)
                With plateau
                    ' Only the fourth page goes, which leaves tabs 0 to 2 for the three names.
                    .panneau.TabPages.RemoveAt(3)
                    .panneau.TabPages(0).Text = Me.namej1.Text
                    .panneau.TabPages(1).Text = Me.namej2.Text
                    .panneau.TabPages(2).Text = Me.namej3.Text
                    P = positionj1(0)
                    P.Visible = True
                    P = positionj2(0)
                    P.Visible = True
                    P = positionj3(0)
                    P.Visible = True
                End With

            Case "4"
                nbjoueurs = 4
                ' Gives a starting player from 1 to 4.
                tour = Int(Rnd() * 4 + 1)
                stockdepart = 15
                repartitionactifs(4)
                With plateau
                    .panneau.TabPages(0).Text = Me.namej1.Text 'here no tab is removed
                    .panneau.TabPages(1).Text = Me.namej2.Text
                    .panneau.TabPages(2).Text = Me.namej3.Text
                    .panneau.TabPages(3).Text = Me.namej4.Text
                    P = positionj1(0)
                    P.Visible = True
                    P = positionj2(0)
                    P.Visible = True
                    P = positionj3(0)
                    P.Visible = True
                    P = positionj4(0)
                    P.Visible = True
                End With
        End Select
        ' Runs after the branch, so the assets reflect the stock and distribution set above; tourj
        ' then receives the randomly chosen starting player.
        refreshassets() ' refresh of all assets
        dotheranking() ' rank the list of assets
        tourj(tour)
        plateau.Show()
        Me.Close() 'close the start window to keep only the plateau window
    End Sub

    Private Sub numberplayer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numberplayer.SelectedIndexChanged
        ' Any text other than these three values leaves the current visibility unchanged.
        Select Case Me.numberplayer.Text
            Case "2"
                Me.namej1.Visible = True
                Me.namej2.Visible = True
                Me.p1pion.Visible = True
                Me.p2pion.Visible = True
                Me.namej3.Visible = False
                Me.namej4.Visible = False
                Me.p3pion.Visible = False
                Me.p4pion.Visible = False
            Case "3"
                Me.namej1.Visible = True
                Me.namej2.Visible = True
                Me.namej3.Visible = True
                Me.p1pion.Visible = True
                Me.p2pion.Visible = True
                Me.p3pion.Visible = True
                Me.namej4.Visible = False
                Me.p4pion.Visible = False
            Case "4"
                Me.namej1.Visible = True
                Me.namej2.Visible = True
                Me.namej3.Visible = True
                Me.namej4.Visible = True
                Me.p1pion.Visible = True
                Me.p2pion.Visible = True
                Me.p3pion.Visible = True
                Me.p4pion.Visible = True
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        about.Show() 'button for the about window
    End Sub

    Private Sub start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Seeds Rnd from the system timer, so the starting player drawn in Button1_Click differs
        ' between runs.
        Randomize()
        ' Each list receives twelve pictures in square order, so index n holds square n+1 for that
        ' player. All four lists are filled whatever the player count.
        With plateau 'get all pictures for the moves
            positionj1.Add(.j1case1)
            positionj1.Add(.j1case2)
            positionj1.Add(.j1case3)
            positionj1.Add(.j1case4)
            positionj1.Add(.j1case5)
            positionj1.Add(.j1case6)
            positionj1.Add(.j1case7)
            positionj1.Add(.j1case8)
            positionj1.Add(.j1case9)
            positionj1.Add(.j1case10)
            positionj1.Add(.j1case11)
            positionj1.Add(.j1case12)
            positionj2.Add(.j2case1)
            positionj2.Add(.j2case2)
            positionj2.Add(.j2case3)
            positionj2.Add(.j2case4)
            positionj2.Add(.j2case5)
            positionj2.Add(.j2case6)
            positionj2.Add(.j2case7)
            positionj2.Add(.j2case8)
            positionj2.Add(.j2case9)
            positionj2.Add(.j2case10)
            positionj2.Add(.j2case11)
            positionj2.Add(.j2case12)
            positionj3.Add(.j3case1)
            positionj3.Add(.j3case2)
            positionj3.Add(.j3case3)
            positionj3.Add(.j3case4)
            positionj3.Add(.j3case5)
            positionj3.Add(.j3case6)
            positionj3.Add(.j3case7)
            positionj3.Add(.j3case8)
            positionj3.Add(.j3case9)
            positionj3.Add(.j3case10)
            positionj3.Add(.j3case11)
            positionj3.Add(.j3case12)
            positionj4.Add(.j4case1)
            positionj4.Add(.j4case2)
            positionj4.Add(.j4case3)
            positionj4.Add(.j4case4)
            positionj4.Add(.j4case5)
            positionj4.Add(.j4case6)
            positionj4.Add(.j4case7)
            positionj4.Add(.j4case8)
            positionj4.Add(.j4case9)
            positionj4.Add(.j4case10)
            positionj4.Add(.j4case11)
            positionj4.Add(.j4case12)
        End With
    End Sub

End Class
