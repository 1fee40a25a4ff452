Imports System.Reflection

''' <summary>
''' What the tests share: a fresh start for Module1's state, the game started as a player starts
''' it, message boxes answered, and the event loop run while the timers work.
''' </summary>
Module Game

    ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Puts Module1 back to the state a new program has, and closes every window.</summary>
    Sub Reset()
        sold = 0
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            readytoclose = True
            f.Close()
        Next
        For Each list In {positionj1, positionj2, positionj3, positionj4, assetsj1, assetsj2, assetsj3, assetsj4}
            list.Clear()
        Next
        tour = 0 : nbjoueurs = 0 : dicenumber = 0 : stockdepart = 0 : caseactuelle = 0 : chancenb = 0
        casej1 = 0 : casej2 = 0 : casej3 = 0 : casej4 = 0
        moneyj1 = 0 : moneyj2 = 0 : moneyj3 = 0 : moneyj4 = 0
        valuejaune = 0 : valuerouge = 0 : valuevert = 0 : valuebleu = 0
        endturn = False : newturn = True : endbuysell = False : randomvaluedone = False : readytoclose = False
        inflationvalue = 0.1
    End Sub

    ''' <summary>Starts a game for the given number of players from the start window.</summary>
    Function StartGame(ByVal players As String) As plateau
        Reset()
        Forms.start.Show()
        Forms.start.numberplayer.Text = players
        Forms.start.Button1.PerformClick()
        Return Forms.plateau
    End Function

    ''' <summary>Starts a game, then gives the current player the holdings and prices named, after a move; the others hold nothing.</summary>
    Function Setup(ByVal players As String, ByVal player As Integer, ByVal holdings As Integer(), ByVal prices As Single()) As plateau
        Dim board = StartGame(players)
        tour = player
        ' The other seats hold nothing, so the whole stock of each colour is there to take.
        For Each assets In {assetsj1, assetsj2, assetsj3, assetsj4}
            For i = 0 To 3
                assets(i) = 0
            Next
        Next
        Dim hand = {assetsj1, assetsj2, assetsj3, assetsj4}(player - 1)
        For i = 0 To 3
            hand(i) = holdings(i)
        Next
        valuejaune = prices(0) : valuevert = prices(1) : valuebleu = prices(2) : valuerouge = prices(3)
        tourj(player)
        refreshassets()
        ' As at the end of a move: play waits for the square, the player may trade.
        deactivate(False)
        board.play.Enabled = False
        Return board
    End Function

    ''' <summary>Runs the action and answers every message box it shows; returns their texts.</summary>
    Function Answer(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        seen.Add(CStr(text.GetValue(f)))
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Runs the event loop until the condition holds, for ten seconds at most.</summary>
    Sub WaitUntil(ByVal condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Seeds Rnd so that the next draw of casenumber's chance square gives this card.</summary>
    Sub NextCard(ByVal card As Integer)
        For seed = 1 To 10000
            Rnd(-seed)
            If Int(10 * Rnd()) + 1 = card Then
                Rnd(-seed)
                Exit Sub
            End If
        Next
    End Sub
End Module
