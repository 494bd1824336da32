' Responds to changes in the fifth and sixth score labels and starts new games, working through
' fields shared across the form. Each handler calls Rank first and does nothing more once
' lblPlayersTurn reads "Game ends.". When its own S value reaches 10000, it sets LastTurn to 1 and
' shows lblWinner. While LastTurn is 1, it compares S1 through S6, with the branch chosen by
' PlayerNumber and by R5 or R6, to call Winner or TiedGame, to write to lblWinner, or to raise Out
' flags. NewGame counts games, locks the menu items from the second game on, and clears those
' flags.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub lblScore5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        ' Rank runs before every check, so the comparisons below see whatever state it leaves.
        Rank()
        If lblPlayersTurn.Text = "Game ends." Then

        Else
            ' Any value from 10000 up, such as 10050, sets LastTurn, and it stays 1 until NewGame
            ' clears it.
            If S5 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If LastTurn = 1 Then
                If PlayerNumber = 5 Then
                    ' The two nested conditions together require all ten pairs among S1 to S5 to
                    ' differ; only then is Winner called straight away.
                    If S1 <> S2 And S1 <> S3 And S1 <> S4 And S1 <> S5 And S2 <> S3 And S2 <> S4 And S2 <> S5 And S3 <> S4 Then
                        If S3 <> S5 And S4 <> S5 Then
                            Winner()
                            Exit Sub
                        End If
                    End If
                    ' With R5 at 1, S5 equal to any of S1 to S4 gives TiedGame; for example, S5 =
                    ' S3 = 10200 is a tie.
                    If R5 = 1 Then
                        If S5 = S1 Or S5 = S2 Or S5 = S3 Or S5 = S4 Then
                            TiedGame()
                            Exit Sub
                        ElseIf S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 Then
                            Winner()
                            Exit Sub
                        End If
                    End If
                    If R5 > 1 Then
                        ' With R5 above 1, only ties among S1 to S4 are checked.
                        If S1 = S2 Or S1 = S3 Or S1 = S4 Or S2 = S3 Or S2 = S4 Or S3 = S4 Then
                            TiedGame()
                            Exit Sub
                        ElseIf S1 <> S2 Or S1 <> S3 Or S1 <> S4 Or S2 <> S3 Or S2 <> S4 Then
                            Winner()
                        End If
                    End If
                ElseIf PlayerNumber > 5 Then
                    If R5 = 1 Then
                        ' Out flags are only ever set to 1 here; nothing but NewGame sets them
                        ' back to 0.
                        If S5 > S1 Then Out1 = 1
                        If S5 > S2 Then Out2 = 1
                        If S5 > S3 Then Out3 = 1
                        If S5 > S4 Then Out4 = 1
                        ' lblWinner gets lblPlayer5's text joined with L only when S5 beats all
                        ' five others.
                        If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 And S5 > S6 Then lblWinner.Text = lblPlayer5.Text & L
                        ' Winner is called only once Out6 is already 1; otherwise a tie writes T
                        ' into lblWinner and exits without calling TiedGame.
                        If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 And Out6 = 1 Then
                            Winner()
                            Exit Sub
                        ElseIf S5 = S1 Or S5 = S2 Or S5 = S3 Or S5 = S4 Then
                            lblWinner.Text = T
                            Exit Sub
                        End If
                    End If
                    If R5 > 1 Then
                        ' Winner is called for the first of S1 to S4 that strictly beats the other
                        ' four of S1 to S5, and only if Out6 is 1.
                        Out5 = 1
                        If S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 And Out6 = 1 Then
                            Winner()
                            Exit Sub
                        ElseIf S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 And Out6 = 1 Then
                            Winner()
                            Exit Sub
                        ElseIf S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 And Out6 = 1 Then
                            Winner()
                            Exit Sub
                        ElseIf S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 And Out6 = 1 Then
                            Winner()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub lblScore6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Rank()
        If lblPlayersTurn.Text = "Game ends." Then

        Else
            If S6 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If LastTurn = 1 Then
                If PlayerNumber = 6 Then
                    ' The two conditions together require all fifteen pairs among S1 to S6 to
                    ' differ.
                    If S1 <> S2 And S1 <> S3 And S1 <> S4 And S1 <> S5 And S1 <> S6 And S2 <> S3 And S2 <> S4 And S2 <> S5 Then
                        If S2 <> S6 And S3 <> S4 And S3 <> S5 And S3 <> S6 And S4 <> S5 And S4 <> S6 And S5 <> S6 Then
                            Winner()
                            Exit Sub
                        End If
                    End If
                    If R6 = 1 Then
                        ' This leader check runs before the Out flags are set, so the flags change
                        ' only when S6 does not beat all the others.
                        If S6 > S1 And S6 > S2 And S6 > S3 And S6 > S4 And S6 > S5 Then
                            Winner()
                            Exit Sub
                        End If
                        If S6 > S1 Then Out1 = 1
                        If S6 > S2 Then Out2 = 1
                        If S6 > S3 Then Out3 = 1
                        If S6 > S4 Then Out4 = 1
                        If S6 > S5 Then Out5 = 1
                        If S6 = S1 Or S6 = S2 Or S6 = S3 Or S6 = S4 Or S6 = S5 Then
                            lblWinner.Text = T
                            Exit Sub
                        End If
                    End If
                    If R6 > 1 Then
                        ' Unlike the fifth handler, these Winner calls do not wait on any Out
                        ' flag, and S6 is not compared.
                        Out6 = 1
                        If S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 Then
                            Winner()
                            Exit Sub
                        ElseIf S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 Then
                            Winner()
                            Exit Sub
                        ElseIf S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 Then
                            Winner()
                            Exit Sub
                        ElseIf S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 Then
                            Winner()
                            Exit Sub
                        ElseIf S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 Then
                            Winner()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub NewGame()
        G = G + 1
        lblGame.Text = G
        lblWinner.Visible = False
        ' The menus stay usable during the first game only; the second call moves G from 1 to 2
        ' and disables them.
        If G > 1 Then
            ThousandMenu.Enabled = False
            HundredMenu.Enabled = False
            OneMenu.Enabled = False
            TwoMenu.Enabled = False
            ThreeMenu.Enabled = False
            FourMenu.Enabled = False
            FiveMenu.Enabled = False
            SixMenu.Enabled = False
        End If
        ClearScores()
        CurrentTurn = 1
        ' Clearing LastTurn keeps the final-round branches off until a score reaches 10000 again.
        LastTurn = 0
        Tie = 0
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0
        ' Player 1 is activated after CurrentTurn is set to 1 and before ResetTurn runs.
        ActivatePlayer(1)
        ResetTurn()
    End Sub
End Class
