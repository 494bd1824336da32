Imports System.Media

Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form


#Region "HELP MENU CONTENTS"
    ''' <summary>
    ''' About is opened with Show, so it is modeless and the game form stays usable while it is
    ''' open.
    ''' </summary>
    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        'SHOW COPYRIGHT INFO WINDOW
        About.Show()
    End Sub

    ''' <summary>
    ''' Help opens with this form as its parent, using the help file named in DG2Help.HelpNamespace.
    ''' </summary>
    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        'SHOW HELP MENU CONTENTS
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub
#End Region


#Region "START MENU SETTINGS"
    '7: CASH SETTINGS FOR EACH PLAYER: 1000 OR 100 POINTS
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ' Both cash checkmarks are set together so only one option shows checked. All six players
        ' get the starting cash, whatever number of players is selected.
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        C1 = 1000
        Me.lblCash1.Text = CStr(C1)
        C2 = 1000
        Me.lblCash2.Text = CStr(C2)
        C3 = 1000
        Me.lblCash3.Text = CStr(C3)
        C4 = 1000
        Me.lblCash4.Text = CStr(C4)
        C5 = 1000
        Me.lblCash5.Text = CStr(C5)
        C6 = 1000
        Me.lblCash6.Text = CStr(C6)
        C = 1000
    End Sub

    ''' <summary>
    ''' Same as ThousandMenu, with 100 for every player, including players not in the current game.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        C1 = 100
        Me.lblCash1.Text = CStr(C1)
        C2 = 100
        Me.lblCash2.Text = CStr(C2)
        C3 = 100
        Me.lblCash3.Text = CStr(C3)
        C4 = 100
        Me.lblCash4.Text = CStr(C4)
        C5 = 100
        Me.lblCash5.Text = CStr(C5)
        C6 = 100
        Me.lblCash6.Text = CStr(C6)
        C = 100
    End Sub

    '8: SOUND ON MENU OPTION CLICKED
    Private Sub OnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnMenu.Click
        ' Sound is 1 when on and 0 when off. Both checkmarks are set so only one shows checked.
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1
    End Sub

    '9: SOUND OFF MENU OPTION CLICKED
    Private Sub OffMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffMenu.Click
        ' Same as OnMenu, with Sound set to 0.
        OnMenu.Checked = False
        OffMenu.Checked = True
        Sound = 0
    End Sub


    '10: SET NUMBER OF PLAYERS: 1 - 6
    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click
        ' Clearing every player checkmark first leaves exactly one number of players checked after
        ' this click.
        ClearPlayerCheckmarks()
        SetPlayerNumber(1)
        OneMenu.Checked = True
    End Sub

    Private Sub TwoMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(2)
        TwoMenu.Checked = True
    End Sub

    Private Sub ThreeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(3)
        ThreeMenu.Checked = True
    End Sub

    Private Sub FourMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(4)
        FourMenu.Checked = True
    End Sub

    Private Sub FiveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(5)
        FiveMenu.Checked = True
    End Sub

    Private Sub SixMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(6)
        SixMenu.Checked = True
    End Sub
#End Region


#Region "PLAY TURN FOR EACH PLAYER"

    ' Sub Name:        ActivatePlayer(ByVal count As Integer)
    ' Description:   INDICATES ACTIVE PLAYER BY ENABLING THE PLAYER LABEL

    Public Sub ActivatePlayer(ByVal count As Integer)
        'SWITCHES PLAYER LABELS ON AND OFF
        'TO INDICATE ACTIVE PLAYER
        'INITIALLY ALL SIX PLAYERS ARE DISABLED
        lblPlayer1.Enabled = False    'NAME IMAGE IS DISABLED
        ' Every label is switched off before one is switched on, so at most one player label is
        ' enabled after the Select. If two were enabled, each score button would write the same
        ' score into both rows.
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False

        'COUNT RANGES FROM 1 - LASTPLAYER
        'SUBTRACT 1 FOR THE CASE STATEMENTS
        Select Case count - 1
            ' Only count 1 to 6 enables a label. Any other value leaves all six labels disabled
            ' and lblPlayersTurn unchanged. The score buttons write to the row whose player label
            ' is enabled, so this method decides which score sheet receives the next score.
            Case 0
                lblPlayer1.Enabled = True  'ENABLE PLAYER ONE
                lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
            Case 1
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = lblPlayer2.Text & " - ROLL DICE."
            Case 2
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = lblPlayer3.Text & " - ROLL DICE."
            Case 3
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = lblPlayer4.Text & " - ROLL DICE."
            Case 4
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = lblPlayer5.Text & " - ROLL DICE."
            Case 5
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = lblPlayer6.Text & " - ROLL DICE."
        End Select
    End Sub

    '14: ANALYZE CHECK BOXES
    ' FOR THE TYPE OF DICE CHECKED PRIOR TO Roll_Click
    Private Sub AnalyzeCheckBoxes()
        'DO THE CHECKED SITUATIONS HERE
        'ANALYZE CHECK BOXES
        If Me.chkKeep1.Checked = True And _
           Me.chkKeep2.Checked = True And _
           Me.chkKeep3.Checked = True And _
           Me.chkKeep4.Checked = True And _
           Me.chkKeep5.Checked = True And _
           Me.chkKeep6.Checked = True Then

            ' This branch runs only when all six keep boxes are checked. If any box is unchecked,
            ' the method changes nothing.
            ClickFlag = 1
            KeepFlag = 1
            'NO LONGER ALLOWED TO ROLL TO QUIT THE TURN
            Roll = 0
            'DISABLE Roll BUTTON TO PREVENT OVER-SCORING
            Me.btnRoll.Enabled = False

            ' When all six dice are equal, scoring goes straight to CheckHand. Otherwise the die
            ' images are enabled so the player can click one to discard it.
            If Dice1 = Dice2 And Dice1 = Dice3 And Dice1 = Dice4 And _
               Dice1 = Dice5 And Dice1 = Dice6 Then
                'DEAL WITH DISCARDS AND FREEBIES HERE
                'IF DICE ARE ALL ALIKE, PLAYER GETS FREEBIE
                'PLAYER CAN THEN ENTER POINT VALUE OF ALIKE DICE
                'IF DICE ARE NOT ALIKE, THEN PLAYER MUST DISCARD
                '1 OR MORE DICE

                Me.lblPlayersTurn.Text = "Enter your points."
                Me.lblWinner.Text = "Click button (1-6) or (1-9)."
                CheckHand()
            Else
                'PLAYER MUST DISCARD 1 OR MORE DICE HERE
                Me.lblPlayersTurn.Text = "Discard one die."
                Me.lblWinner.Text = "Click the die."
                ' The die images are enabled only on this path, so a discard is possible only
                ' after a full keep with unequal dice.
                Me.imgDice1.Enabled = True
                Me.imgDice2.Enabled = True
                Me.imgDice3.Enabled = True
                Me.imgDice4.Enabled = True
                Me.imgDice5.Enabled = True
                Me.imgDice6.Enabled = True
            End If
        End If
    End Sub

    '15: ANALYZE DICE FOR 1's
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' K counts the dice showing 1, from 0 to 6. Each one scores 1 point.
        Dim K As Integer = 0

        'INCREMENT COUNT PER DIE THAT IS "1"
        'IF DIE IS "1"
        If Dice1 = 1 Then K = K + 1
        If Dice2 = 1 Then K = K + 1
        If Dice3 = 1 Then K = K + 1
        If Dice4 = 1 Then K = K + 1
        If Dice5 = 1 Then K = K + 1
        If Dice6 = 1 Then K = K + 1

        'SCORE EACH ONE AT 1 POINT IF K=#1'S ROLLED
        DiceScore = K
        L1 = DiceScore

        'PUT SCORE IN NEXT AVAILABLE SCORE BOX
        'IF LABEL IS ENABLED, DISPLAY SCORE
        If lblPlayer1.Enabled = True Then Me.lbl1_1.Text = CStr(L1)
        ' Each check stands alone and relies on ActivatePlayer leaving exactly one player label
        ' enabled. If no label is enabled, the score is shown in no row.
        If lblPlayer2.Enabled = True Then Me.lbl2_1.Text = CStr(L1)
        If lblPlayer3.Enabled = True Then Me.lbl3_1.Text = CStr(L1)
        If lblPlayer4.Enabled = True Then Me.lbl4_1.Text = CStr(L1)
        If lblPlayer5.Enabled = True Then Me.lbl5_1.Text = CStr(L1)
        If lblPlayer6.Enabled = True Then Me.lbl6_1.Text = CStr(L1)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()
       
        '18: RUN TOTALS SECTION
        TotalScore()

        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            ' When LastTurn is not 0, the turn is not passed and the same player stays active.
            IncrementPlayer()
        End If
    End Sub

    '16: ANALYZE DICE FOR 2's
    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        'ANALYZE FOR ROLLED 2'S IN DICE, COUNT HOW MANY, SET SCORE TO COUNT X 2
        Dim K As Integer = 0

        'INCREMENT COUNT PER DIE THAT IS "2"
        'IF DIE IS "2"
        If Dice1 = 2 Then K = K + 1
        If Dice2 = 2 Then K = K + 1
        If Dice3 = 2 Then K = K + 1
        If Dice4 = 2 Then K = K + 1
        If Dice5 = 2 Then K = K + 1
        If Dice6 = 2 Then K = K + 1

        'SCORE EACH AT 2 X POINTS PER DIE
        DiceScore = K * 2
        ' For example, three 2s give K = 3 and a score of 6. The range is 0 to 12.
        L2 = DiceScore

        'PUT SCORE IN NEXT AVAILABLE SCORE BOX
        'IF LABEL IS ENABLED, DISPLAY SCORE
        If lblPlayer1.Enabled = True Then Me.lbl1_2.Text = CStr(L2)
        If lblPlayer2.Enabled = True Then Me.lbl2_2.Text = CStr(L2)
        If lblPlayer3.Enabled = True Then Me.lbl3_2.Text = CStr(L2)
        If lblPlayer4.Enabled = True Then Me.lbl4_2.Text = CStr(L2)
        If lblPlayer5.Enabled = True Then Me.lbl5_2.Text = CStr(L2)
        If lblPlayer6.Enabled = True Then Me.lbl6_2.Text = CStr(L2)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE

        TotalScore()


        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    '16: ANALYZE DICE FOR 3's
    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        'ANALYZE FOR ROLLED 3'S IN DICE, COUNT HOW MANY, SET SCORE TO COUNT X 3
        Dim K As Integer = 0

        'INCREMENT COUNT PER DIE THAT IS "3"
        'IF DIE IS "3"
        If Dice1 = 3 Then K = K + 1
        If Dice2 = 3 Then K = K + 1
        If Dice3 = 3 Then K = K + 1
        If Dice4 = 3 Then K = K + 1
        If Dice5 = 3 Then K = K + 1
        If Dice6 = 3 Then K = K + 1

        'SCORE EACH AT 3 X POINTS PER DIE
        DiceScore = K * 3
        ' For example, two 3s give 6. The range is 0 to 18.
        L3 = DiceScore

        'PUT SCORE IN NEXT AVAILABLE SCORE BOX
        'IF LABEL IS ENABLED, DISPLAY SCORE
        If lblPlayer1.Enabled = True Then Me.lbl1_3.Text = CStr(L3)
        If lblPlayer2.Enabled = True Then Me.lbl2_3.Text = CStr(L3)
        If lblPlayer3.Enabled = True Then Me.lbl3_3.Text = CStr(L3)
        If lblPlayer4.Enabled = True Then Me.lbl4_3.Text = CStr(L3)
        If lblPlayer5.Enabled = True Then Me.lbl5_3.Text = CStr(L3)
        If lblPlayer6.Enabled = True Then Me.lbl6_3.Text = CStr(L3)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE
        TotalScore()

        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    '16: ANALYZE DICE FOR 4's 

    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        'INCREMENT COUNT PER DIE THAT IS "4"
        'IF DIE IS "4"

        Dim K As Integer = 0

        If Dice1 = 4 Then K = K + 1
        If Dice2 = 4 Then K = K + 1
        If Dice3 = 4 Then K = K + 1
        If Dice4 = 4 Then K = K + 1
        If Dice5 = 4 Then K = K + 1
        If Dice6 = 4 Then K = K + 1

        'SCORE EACH AT 4 X POINTS PER DIE
        DiceScore = K * 4
        ' For example, four 4s give 16. The range is 0 to 24.
        L4 = DiceScore

        'PUT SCORE IN NEXT AVAILABLE SCORE BOX
        'IF LABEL IS ENABLED, DISPLAY SCORE
        If lblPlayer1.Enabled = True Then Me.lbl1_4.Text = CStr(L4)
        If lblPlayer2.Enabled = True Then Me.lbl2_4.Text = CStr(L4)
        If lblPlayer3.Enabled = True Then Me.lbl3_4.Text = CStr(L4)
        If lblPlayer4.Enabled = True Then Me.lbl4_4.Text = CStr(L4)
        If lblPlayer5.Enabled = True Then Me.lbl5_4.Text = CStr(L4)
        If lblPlayer6.Enabled = True Then Me.lbl6_4.Text = CStr(L4)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE
        
        TotalScore()

        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    '16: ANALYZE DICE FOR 5's
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Dim K As Integer = 0

        'INCREMENT COUNT PER DIE THAT IS "5"
        'IF DIE IS "5"
        If Dice1 = 5 Then K = K + 1
        If Dice2 = 5 Then K = K + 1
        If Dice3 = 5 Then K = K + 1
        If Dice4 = 5 Then K = K + 1
        If Dice5 = 5 Then K = K + 1
        If Dice6 = 5 Then K = K + 1

        'SCORE EACH AT 5 X POINTS PER DIE
        DiceScore = K * 5
        ' For example, one 5 gives 5. The range is 0 to 30.
        L5 = DiceScore

        'PUT SCORE IN NEXT AVAILABLE SCORE BOX
        'IF LABEL IS ENABLED, DISPLAY SCORE
        If lblPlayer1.Enabled = True Then Me.lbl1_5.Text = CStr(L5)
        If lblPlayer2.Enabled = True Then Me.lbl2_5.Text = CStr(L5)
        If lblPlayer3.Enabled = True Then Me.lbl3_5.Text = CStr(L5)
        If lblPlayer4.Enabled = True Then Me.lbl4_5.Text = CStr(L5)
        If lblPlayer5.Enabled = True Then Me.lbl5_5.Text = CStr(L5)
        If lblPlayer6.Enabled = True Then Me.lbl6_5.Text = CStr(L5)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE

        TotalScore()

        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    '16: ANALYZE DICE FOR 6's
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Dim K As Integer = 0

        'INCREMENT COUNT PER DIE THAT IS "6"
        'IF DIE IS "6"
        If Dice1 = 6 Then K = K + 1
        If Dice2 = 6 Then K = K + 1
        If Dice3 = 6 Then K = K + 1
        If Dice4 = 6 Then K = K + 1
        If Dice5 = 6 Then K = K + 1
        If Dice6 = 6 Then K = K + 1

        'SCORE EACH AT 6 X POINTS PER DIE
        DiceScore = K * 6
        ' For example, two 6s give 12. The range is 0 to 36.
        L6 = DiceScore

        'PUT SCORE IN NEXT AVAILABLE SCORE BOX
        'IF LABEL IS ENABLED, DISPLAY SCORE
        If lblPlayer1.Enabled = True Then Me.lbl1_6.Text = CStr(L6)
        If lblPlayer2.Enabled = True Then Me.lbl2_6.Text = CStr(L6)
        If lblPlayer3.Enabled = True Then Me.lbl3_6.Text = CStr(L6)
        If lblPlayer4.Enabled = True Then Me.lbl4_6.Text = CStr(L6)
        If lblPlayer5.Enabled = True Then Me.lbl5_6.Text = CStr(L6)
        If lblPlayer6.Enabled = True Then Me.lbl6_6.Text = CStr(L6)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE

        TotalScore()


        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    '17: ANALYZE DICE FOR ONE PAIR
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'THIS ROUTINE DISCOVERS 1 PAIR IN A ROW
        'IF 1 PAIR FOUND, SET DICE SCORE TO THE SUM OF ALL DICE
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)

        'I IS LOOP COUNTER FOR FIRST PART OF PAIR
        Dim I As Integer
        'J IS LOOP COUNTER FOR POSSIBLE SECOND PART OF PAIR
        Dim J As Integer
        'COUNT RUNS FROM 1 TILL 2
        Dim Count As Integer
        'FIRSTVAL IS THE FIRST VALUE TO MATCH IN DICEROLLED STRING
        Dim FirstVal As Integer
        'SECONDVAL IS THE 2ND VALUE POSSIBLY MATCHING, IF NOT ALREADY FOUND
        Dim SecondVal As Integer
        'SINT IS THE VALUE OF THE MATCHED DIE
        Dim SInt As Integer

        'FIND THE FIRST PART OF THE PAIR
        For I = 1 To 6
            Count = 1
            'STARTING VALUE FROM DICEROLLED STRING IS FIRST VALUE
            FirstVal = CInt(Mid(DiceRolled, I, 1))

            'LOOP THROUGH DICEROLLED TO FIND SECOND OR MORE OF A MATCH
            For J = I + 1 To 6
                ' Mid takes one character per die. Each die value must be a single digit so that
                ' positions 1 to 6 match Dice1 to Dice6.
                SecondVal = CInt(Mid(DiceRolled, J, 1))
                If SecondVal = FirstVal Then
                    'IF 2ND PART OF PAIR IS FOUND, KEEP IT
                    SInt = FirstVal
                    'KEEP COUNT
                    Count = Count + 1
                End If
            Next

            'IF 2 FOUND, EXIT LOOP
            If Count >= 2 Then Exit For
        Next
        'IF PAIR IS FOUND, SET SCORE AND DISPLAY
        If Count >= 2 Then
            ' The score is the sum of all six dice, not just the pair. With 3,3,1,4,5,6 it is 22.
            ' A roll with three or more alike also passes here, because Count >= 2.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L1P = DiceScore
        End If

        '17: 1 PAIR SCORE
        'CHECK IF PLAYER IS ACTIVE
        'IF SO, CHECK IF PLAYER HAS THIS HAND
        'IF YES, PUT IN SCORE SHEET
        If lblPlayer1.Enabled = True Then Me.lbl1_1pair.Text = CStr(L1P)
        If lblPlayer2.Enabled = True Then Me.lbl2_1pair.Text = CStr(L1P)
        If lblPlayer3.Enabled = True Then Me.lbl3_1pair.Text = CStr(L1P)
        If lblPlayer4.Enabled = True Then Me.lbl4_1pair.Text = CStr(L1P)
        If lblPlayer5.Enabled = True Then Me.lbl5_1pair.Text = CStr(L1P)
        If lblPlayer6.Enabled = True Then Me.lbl6_1pair.Text = CStr(L1P)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE

        TotalScore()


        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    '17: ANALYZE DICE FOR TWO PAIRS
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'THIS ROUTINE DISCOVERS 2 PAIRS IN A ROW THAT ARE NOT 3 OF A KIND
        'IF 2 PAIR FOUND, SET DICE SCORE TO THE SUM OF ALL DICE
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)

        'I IS LOOP COUNTER FOR FIRST PART OF PAIR
        Dim I As Integer
        'J IS LOOP COUNTER FOR POSSIBLE SECOND PART OF PAIR
        Dim J As Integer
        'COUNT RUNS FROM 1 TILL 2
        Dim Count As Integer
        Dim Count1 As Integer

        'FIRSTVAL IS THE FIRST VALUE TO MATCH IN DICEROLLED STRING
        Dim FirstVal As Integer
        Dim FirstVal1 As Integer

        'SECONDVAL IS THE 2ND VALUE POSSIBLY MATCHING, IF NOT ALREADY FOUND
        Dim SecondVal As Integer
        Dim SecondVal1 As Integer

        'SINT IS THE VALUE OF THE FIRST PAIR, SINT1 OF THE SECOND PAIR
        Dim SInt As Integer
        Dim SInt1 As Integer

        'FIND THE FIRST PART OF THE PAIR
        For I = 1 To 6
            ' The first search stops at the earliest value that repeats. SInt then holds that
            ' value, and the second search is measured against it.
            Count = 1
            'STARTING VALUE FROM DICEROLLED STRING IS FIRST VALUE
            FirstVal = CInt(Mid(DiceRolled, I, 1))

            'LOOP THROUGH DICEROLLED TO FIND SECOND OR MORE OF A MATCH
            For J = I + 1 To 6
                SecondVal = CInt(Mid(DiceRolled, J, 1))
                If SecondVal = FirstVal Then
                    'IF 2ND PART OF PAIR IS FOUND, KEEP IT
                    SInt = FirstVal
                    'KEEP COUNT
                    Count = Count + 1
                End If
            Next

            'IF 2 FOUND, EXIT LOOP
            If Count >= 2 Then Exit For
        Next

        'SECOND PAIR IS NEXT...
        'FIND THE FIRST PART OF THE PAIR
        For I = 1 To 6
            ' The second search starts again from the first die, but only values other than SInt
            ' can raise Count1. With 2,2,5,5,1,3 the first search stops on the 2s. This one stops
            ' at I = 3 on the 5s.
            Count1 = 1
            'STARTING VALUE FROM DICEROLLED STRING IS FIRST VALUE
            FirstVal1 = CInt(Mid(DiceRolled, I, 1))

            'LOOP THROUGH DICEROLLED TO FIND SECOND OR MORE OF A MATCH
            For J = I + 1 To 6
                SecondVal1 = CInt(Mid(DiceRolled, J, 1))
                If SecondVal1 = FirstVal1 Then
                    ' Dice with the value of the first pair are skipped here, so a third or fourth
                    ' die of that value never counts as the second pair. With 3,3,3,1,2,5 the 3s
                    ' are skipped and no other value repeats, so Count1 stays 1 and this block
                    ' sets no score.
                    If SecondVal1 <> SInt Then
                        'IF 2ND PART OF PAIR IS FOUND, KEEP IT
                        SInt1 = FirstVal1
                        'KEEP COUNT
                        Count1 = Count1 + 1
                    End If
                End If
            Next

            'IF 2 FOUND, EXIT LOOP
            If Count1 >= 2 Then Exit For
        Next

        'IF 2ND PAIR IS FOUND, SET SCORE AND DISPLAY
        If Count >= 2 And Count1 >= 2 Then
            ' Both searches must succeed. The score is the sum of all six dice, so 2,2,5,5,1,3
            ' scores 18.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L2P = DiceScore
        End If

        'If less than 2 pairs, lose the joker.
        If Joker > 0 Then

            L2P = DiceScore

        End If

        '17: 2 PAIRS
        'CHECK IF PLAYER IS ACTIVE
        'IF SO, CHECK IF PLAYER HAS THIS HAND
        'IF YES, PUT IN SCORE SHEET
        If lblPlayer1.Enabled = True Then Me.lbl1_2pairs.Text = CStr(L2P)
        If lblPlayer2.Enabled = True Then Me.lbl2_2pairs.Text = CStr(L2P)
        If lblPlayer3.Enabled = True Then Me.lbl3_2pairs.Text = CStr(L2P)
        If lblPlayer4.Enabled = True Then Me.lbl4_2pairs.Text = CStr(L2P)
        If lblPlayer5.Enabled = True Then Me.lbl5_2pairs.Text = CStr(L2P)
        If lblPlayer6.Enabled = True Then Me.lbl6_2pairs.Text = CStr(L2P)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE

        TotalScore()

      
        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    '17: ANALYZE DICE FOR 3 OF A KIND
    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'THIS ROUTINE DISCOVERS 3 OF A KIND IN A ROW
        'IF 3 OF A KIND IS FOUND, SET DICE SCORE TO THE SUM OF ALL DICE
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)

        'I IS LOOP COUNTER FOR FIRST PART OF pair
        Dim I As Integer
        'J IS LOOP COUNTER FOR POSSIBLE SECOND PART OF pair
        Dim J As Integer
        'COUNT RUNS FROM 1 TILL 3
        Dim Count As Integer
        'FIRSTVAL IS THE FIRST VALUE TO MATCH IN DICEROLLED STRING
        Dim FirstVal As Integer
        'SECONDVAL IS THE 2ND VALUE POSSIBLY MATCHING, IF NOT ALREADY FOUND
        Dim SecondVal As Integer
        'SINT IS THE VALUE OF THE MATCHED DIE
        Dim SInt As Integer

        'FIND THE FIRST PART OF THE PAIR
        For I = 1 To 6
            Count = 1
            'STARTING VALUE FROM DICEROLLED STRING IS FIRST VALUE
            FirstVal = CInt(Mid(DiceRolled, I, 1))

            'LOOP THROUGH DICEROLLED TO FIND 3 OR MORE OF A MATCH
            For J = I + 1 To 6
                SecondVal = CInt(Mid(DiceRolled, J, 1))
                If SecondVal = FirstVal Then
                    'IF 2ND PART OF PAIR IS FOUND, KEEP IT
                    SInt = FirstVal
                    'KEEP COUNT
                    Count = Count + 1
                End If
                'TRY TO FIND A 2ND MATCH
            Next

            'IF 3 MATCHES ARE FOUND, EXIT LOOP
            If Count >= 3 Then Exit For
        Next
        'IF 3 OF A KIND IS FOUND, SET SCORE AND DISPLAY
        If Count >= 3 Then
            ' Five or six alike also pass, because the test is Count >= 3. The score is always the
            ' sum of all six dice.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L3K = DiceScore
        End If

        'CHECK IF PLAYER IS ACTIVE
        'IF SO, CHECK IF PLAYER HAS THIS HAND
        'IF YES, PUT IN SCORE SHEET
        If lblPlayer1.Enabled = True Then Me.lbl1_3kind.Text = CStr(L3K)
        If lblPlayer2.Enabled = True Then Me.lbl2_3kind.Text = CStr(L3K)
        If lblPlayer3.Enabled = True Then Me.lbl3_3kind.Text = CStr(L3K)
        If lblPlayer4.Enabled = True Then Me.lbl4_3kind.Text = CStr(L3K)
        If lblPlayer5.Enabled = True Then Me.lbl5_3kind.Text = CStr(L3K)
        If lblPlayer6.Enabled = True Then Me.lbl6_3kind.Text = CStr(L3K)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        '18: RUN TOTALS SECTION
        '9: TOTAL SCORE
        TotalScore()

        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    '17: ANALYZE DICE FOR 4 OF A KIND
    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'THIS ROUTINE DISCOVERS 4 OF A KIND IN A ROW
        'IF 4 OF A KIND IS FOUND, SET DICE SCORE TO THE SUM OF ALL DICE
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)

        'I IS LOOP COUNTER FOR FIRST PART OF pair
        Dim I As Integer
        'J IS LOOP COUNTER FOR POSSIBLE SECOND PART OF pair
        Dim J As Integer
        'COUNT RUNS FROM 1 TILL 4
        Dim Count As Integer
        'FIRSTVAL IS THE FIRST VALUE TO MATCH IN DICEROLLED STRING
        Dim FirstVal As Integer
        'SECONDVAL IS THE 2ND VALUE POSSIBLY MATCHING, IF NOT ALREADY FOUND
        Dim SecondVal As Integer
        'SINT IS THE VALUE OF THE MATCHED DIE
        Dim SInt As Integer

        'FIND THE FIRST PART OF THE PAIR
        For I = 1 To 6
            ' Four of a kind needs the earliest die of a value plus three later matches. With
            ' 2,5,2,2,6,2 the loop stops at I = 1 with Count = 4.
            Count = 1
            'STARTING VALUE FROM DICEROLLED STRING IS FIRST VALUE
            FirstVal = CInt(Mid(DiceRolled, I, 1))

            'LOOP THROUGH DICEROLLED TO FIND 4 OR MORE OF A MATCH
            For J = I + 1 To 6
                SecondVal = CInt(Mid(DiceRolled, J, 1))
                If SecondVal = FirstVal Then
                    'IF 2ND PART OF PAIR IS FOUND, KEEP IT
                    SInt = FirstVal
                    'KEEP COUNT
                    Count = Count + 1
                End If
                'TRY TO FIND A NEXT MATCH
            Next

            'IF 4 MATCHES ARE FOUND, EXIT LOOP
            If Count >= 4 Then Exit For
        Next
        'IF 4 OF A KIND IS FOUND, SET SCORE AND DISPLAY
        If Count >= 4 Then
            ' Five or six alike also pass, because the test is Count >= 4. With 2,5,2,2,6,2 the
            ' score is 19.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L4K = DiceScore
        End If

        'CHECK IF PLAYER IS ACTIVE
        'IF SO, CHECK IF PLAYER HAS THIS HAND
        'IF YES, PUT IN SCORE SHEET
        If lblPlayer1.Enabled = True Then Me.lbl1_4kind.Text = CStr(L4K)
        If lblPlayer2.Enabled = True Then Me.lbl2_4kind.Text = CStr(L4K)
        If lblPlayer3.Enabled = True Then Me.lbl3_4kind.Text = CStr(L4K)
        If lblPlayer4.Enabled = True Then Me.lbl4_4kind.Text = CStr(L4K)
        If lblPlayer5.Enabled = True Then Me.lbl5_4kind.Text = CStr(L4K)
        If lblPlayer6.Enabled = True Then Me.lbl6_4kind.Text = CStr(L4K)

        'CLEAR SCORE AFTER PLACING IN SCORE BOX
        DiceScore = 0

        'DISABLE ALL SCORE BUTTONS
        Call ButtonsOff()

        'RUN TOTALS SECTION
        'TOTAL SCORE

        TotalScore()

        'CHANGE PLAYERS IF CONDITION EXISTS
        If LastTurn = 0 Then
            'CHANGE PLAYERS AND INCREMENT PLAYER NUMBER
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

#End Region


End Class
