''' <summary>
''' Plays a solitaire layout on a Windows form, storing every card as the integer suit*100 + rank in
''' the shared board array and redrawing each changed cell through getPic. NewGame, Shuffle and Deal
''' must run in that order to build a game; each button then runs one move routine, and PlayGame
''' repeats those routines in a fixed priority until gameon turns False. The move routines report
''' through the shared madeaMove flag, and the deck routines share place, deck3ptr, decksize and
''' cycle to track the draw pile. Each move routine shows an InputBox before changing the board,
''' which holds the flow until it is closed. When a game ends, LogResults appends a result line to a
''' text file.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Slots 1 to 52 hold the card codes in order and slot 0 stays 0. Shuffle raises every entry by
    ''' 1000 as it picks them, so NewGame must refill this array before each Shuffle.
    ''' </summary>
    Private Shared start(52) As Integer
    ''' <summary>
    ''' Shuffled order from Shuffle in slots 1 to 52. Deal reads it front to back: the first 28
    ''' cards go to the columns and the last 24 to deck.
    ''' </summary>
    Private Shared cards(52) As Integer
    ''' <summary>
    ''' Column 0, rows 1 to 3, holds the up to three turned deck cards. Columns 1 to 7 are the
    ''' piles, with cards in rows 1 to 18; row 0 holds the row of the first face-up card and row 19
    ''' the row of the last card, and both are 0 for an empty pile. Column 8, rows 1 to 4, holds the
    ''' top card of each foundation, with row r taking suit r. Being Shared, it is common to all
    ''' instances of the form.
    ''' </summary>
    Private Shared board(8, 19) As Integer
    ''' <summary>
    ''' Draw pile in slots 1 to decksize. A slot emptied by UpdateDeck is shifted to the end, so the
    ''' live cards stay contiguous.
    ''' </summary>
    Private Shared deck(24) As Integer
    Private Shared deck3(3) As Integer
    ''' <summary>
    ''' First three codes of the latest shuffle, shown in TextBox22 and therefore copied into each
    ''' log line.
    ''' </summary>
    Private saveit(3) As Integer
    ''' <summary>
    ''' Scratch fields that getPic fills with the chosen image and target box before assigning one
    ''' to the other.
    ''' </summary>
    Private piccard As Image
    Private facebox As PictureBox
    ''' <summary>
    ''' Set by anyKings but never read.
    ''' </summary>
    Private haveKing As Boolean
    ''' <summary>
    ''' Both set only by FindEmptyCol. empty holds a column number, or 0 when emptyCol is False.
    ''' </summary>
    Private emptyCol As Boolean
    ''' <summary>
    ''' decksize counts the cards in deck. deck3ptr is the slot in column 0 (1 to 3) of the one
    ''' playable turned card, and 0 when none shows.
    ''' </summary>
    Private decksize As Integer
    Private deck3ptr As Integer
    ''' <summary>
    ''' place is the next deck slot Draw3 will turn. cycle counts passes through the deck and
    ''' reaches 1 right after Deal.
    ''' </summary>
    Private place As Integer
    Private cycle As Integer
    Private empty As Integer
    ''' <summary>
    ''' Receives the InputBox text. Its only effect is the pause while the box is open.
    ''' </summary>
    Private stopper As String
    ''' <summary>
    ''' gamenum and moneyTotal are not reset by NewGame, so they run across games. Each NewGame
    ''' subtracts 52, and LogResults adds 5 per card put up.
    ''' </summary>
    Private gamenum As Integer = 0
    Private moneyTotal As Integer = 0
    Private totalup As Integer
    Private newcardup As Boolean
    ''' <summary>
    ''' Cleared at the start of each move routine and set when that call changed the board. PlayGame
    ''' uses it to choose the next routine.
    ''' </summary>
    Private madeaMove As Boolean
    ''' <summary>
    ''' Set by Deal. Draw3 clears it when the deck passes run out, and PlayCardsUp clears it on a
    ''' win; either stops the PlayGame loop.
    ''' </summary>
    Private gameon As Boolean

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        NewGame()
    End Sub

    ''' <summary>
    ''' Resets the board values and pictures and refills start. Rows 0 and 19 of the piles, cards
    ''' and deck are left alone for Shuffle and Deal to overwrite.
    ''' </summary>
    Private Sub NewGame()
        '*** Start Array filled with Deck of cards
        Dim i As Integer = 1
        For s = 1 To 4
            For r = 1 To 13
                ' i equals (s-1)*13 + r, so for example s=3, r=12 stores 312 in slot 38.
                start(i) = (s * 100) + r
                i = i + 1
            Next
        Next
        '*** Initialize Board
        For Col = 1 To 7
            ' Clears values only; pictures for these rows are handled by the next two loops and by
            ' Deal.
            For Row = 1 To 12
                board(Col, Row) = 0
            Next
        Next

        ' Column c has picture boxes only for rows 1 to 11+c, so row 13 starts at column 2 and row
        ' 18 exists only in column 7. Starting Col at Row-11 keeps getPic inside those boxes.
        For Row = 13 To 18
            For Col = Row - 11 To 7
                board(Col, Row) = 0
                getPic(Col, Row, 0)
            Next
        Next

        ' Rows 1 to Col are skipped because Deal draws them; rows below each pile's dealt length
        ' are blanked.
        For Col = 1 To 7
            For Row = Col + 1 To 12
                getPic(Col, Row, 0)
            Next
        Next

        ' Empties the three turned-card slots. deck3ptr 0 means no deck card can be played until
        ' Draw3 runs.
        board(0, 1) = 0
        board(0, 2) = 0
        board(0, 3) = 0
        deck3ptr = 0

        ' PictureBox4 shows a card back, and PictureBox5 to PictureBox8 are the foundation boxes
        ' that getPic uses for column 8.
        PictureBox4.Image = My.Resources.Resource1.back
        PictureBox5.Image = My.Resources.Resource1._0
        PictureBox6.Image = My.Resources.Resource1._0
        PictureBox7.Image = My.Resources.Resource1._0
        PictureBox8.Image = My.Resources.Resource1._0

        ' Foundations start at 0. AnyAces fills them and PlayCardsUp only adds to non-zero ones.
        For r = 1 To 4
            board(8, r) = 0
        Next

        ' Example: a game that puts up 11 cards adds 55 in LogResults, so the game nets +3.
        moneyTotal = moneyTotal - 52
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Shuffle()
    End Sub

    ''' <summary>
    ''' Shuffle must run after NewGame, since it reads the freshly filled start array. Deal must run
    ''' after Shuffle, since it reads cards.
    ''' </summary>
    Private Sub Shuffle()
        '*** Shuffle Array, choosing an index randomly, then adding 1000 to that value
        '    and sorting, so it moves to the end and isn't chosen again
        Dim shufindex As Integer = 1
        Dim chooseit As Integer
        Randomize()
        For cardsLeft = 52 To 1 Step -1
            ' Rnd returns a value from 0 up to but not including 1, so chooseit runs from 1 to
            ' cardsLeft. For example, cardsLeft 52 with Rnd 0.5 gives Int(27.0) = 27.
            chooseit = Int(cardsLeft * Rnd() + 1)
            cards(shufindex) = start(chooseit)
            ' Adding 1000 makes a picked value larger than any unpicked code, the largest being
            ' 413. Sorting the whole array keeps the 0 in slot 0 and moves picked values above
            ' slot cardsLeft-1, so the next pass picks only from unpicked cards. For example, slot
            ' 27 (301) becomes 1301 and sorts into slot 52.
            start(chooseit) = start(chooseit) + 1000
            System.Array.Sort(start)
            shufindex = shufindex + 1
        Next
        '*** Save first three cards for display each time the deck is shuffled
        For i = 1 To 3
            ' Slots 1 to 3 are the first three dealt, which become the tops of columns 1, 2 and 3.
            saveit(i) = cards(i)
        Next
        TextBox22.Text = Convert.ToString(saveit(1)) + ",  " + Convert.ToString(saveit(2)) + ",  " + Convert.ToString(saveit(3))
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Deal()
    End Sub

    ''' <summary>
    ''' Row r gets one card in each of columns r to 7, so column c ends with c cards, the last one
    ''' face up. The 24 leftover cards become the draw pile, and Draw3 turns the first three.
    ''' </summary>
    Private Sub Deal()
        Dim dealpointer As Integer = 1
        '*** Deal one card to each pile from the row number on, row by row
        '*** until 7 rows are filled for col 7
        For row = 1 To 7
            ' Rows 1 to 7 deal 7+6+5+4+3+2+1 = 28 cards, leaving dealpointer at 29.
            For col = row To 7
                board(col, row) = cards(dealpointer)
                dealpointer = dealpointer + 1
            Next
        Next

        '*** Put the remaining 24 cards into the deck
        For i = 1 To 24
            ' cards slots 29 to 52 fill deck slots 1 to 24.
            deck(i) = cards(dealpointer)
            dealpointer = dealpointer + 1
        Next
        decksize = 24
        ' With place 1 and decksize 24, the Draw3 call below turns deck(1) to deck(3), leaving
        ' place 4 and deck3ptr 3.
        place = 1
        '*** cycle is a global variable used in calls to draw3
        cycle = 0
        '*** Use draw3 method to set position of deck3ptr
        Draw3()
        '***cycle = 1 since first 3 were dealt at start and put on board...
        cycle = 1
        '*** Show the face down cards already on the board
        For row = 1 To 6
            ' Row r shows backs in columns r+1 to 7. The board keeps the real codes; passing 100
            ' to getPic only selects the back image.
            For col = row + 1 To 7
                getPic(col, row, 100)
            Next
        Next

        '*** Turn card up in last position of each col
        For col = 1 To 7
            ' Row col is the last dealt card of column col, so it is the one drawn face up.
            getPic(col, col, board(col, col))
        Next
        '*** Record pointers in rows 0 and 19 (easier to access this way)
        For n = 1 To 7
            ' Example: column 5 gets row 0 = 5 and row 19 = 5, since its only face-up card is also
            ' its fifth and last card.
            board(n, 0) = n
            board(n, 19) = n
        Next
        newcardup = True
        gameon = True
        Show19s()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        AnyAces()
    End Sub

    ''' <summary>
    ''' Checks the last card of every column, then the playable deck card, for the codes 101, 201,
    ''' 301 and 401. Each ace found starts the foundation in column 8 whose row matches its suit
    ''' digit.
    ''' </summary>
    Private Sub AnyAces()
        Dim t As Integer
        Dim r As Integer
        Dim ace As Integer
        madeaMove = False
        '*** Need to find Aces that are not played yet
        '*** Find Aces in each col on board and put in top row (board(8,r))
        For col = 1 To 7
            ' The row 19 pointer locates the last card; for example, row 19 = 4 reads board(col,
            ' 4).
            t = board(col, board(col, 19))
            r = 1
            ' r advances in step with ace, so ace 301 lands in board(8, 3) and later cards of suit
            ' 3 are matched there by PlayCardsUp.
            For ace = 101 To 401 Step 100
                If t = ace Then
                    stopper = InputBox("Ready to move up Ace from Col. " + Convert.ToString(col))
                    board(8, r) = ace
                    getPic(8, r, ace)
                    ' Blanking the picture and lowering row 19 takes the ace off the end of the
                    ' column.
                    getPic(col, board(col, 19), 0)
                    board(col, 19) = board(col, 19) - 1
                    ' Row 0 moves only when the Ace was the whole face-up run.
                    If board(col, 0) > board(col, 19) Then board(col, 0) = board(col, 19)
                    ' A row 0 of 0 means the column is now empty. Otherwise the card at row 0 is
                    ' drawn face up, which also turns over the card newly exposed when the ace was
                    ' the only face-up one.
                    If board(col, 0) > 0 Then
                        '*** Next card up
                        getPic(col, board(col, 0), board(col, board(col, 0)))
                        madeaMove = True
                    End If
                End If
                r = r + 1
            Next
        Next
        r = 1
        For ace = 101 To 401 Step 100
            ' Only the card at deck3ptr is checked. UpdateDeck then removes it from the deck and
            ' moves deck3ptr back.
            If board(0, deck3ptr) = ace Then
                stopper = InputBox("Ready to move up Ace from Deck")
                board(8, r) = ace
                getPic(8, r, ace)
                UpdateDeck()
                madeaMove = True
            End If
            r = r + 1
        Next
        Show19s()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        moveonBoard()
    End Sub

    ''' <summary>
    ''' Makes at most one move per call: the first column whose face-up run can go on another
    ''' column's last card. Movestack then moves that whole run.
    ''' </summary>
    Private Sub moveonBoard()
        Dim onthetop As Integer
        Dim Dpoint As Integer
        Dim Dpoint2 As Integer
        Dim cardup As Integer
        Dim colup As Integer
        madeaMove = False
        '*** Take each card on board and check to see if Opposite color one number higher is open
        For col1 = 1 To 7
            ' Reads the head of the face-up run through row 0, not the last card, so the run moves
            ' as a unit.
            onthetop = board(col1, board(col1, 0))
            ' The targets are rank+1 in the two suits of the other pair: suits 3 and 4 go onto
            ' suits 1 and 2, and suits 1 and 2 go onto 3 and 4. Example: 407 gives 108 and 208;
            ' 105 gives 306 and 406. A King gives rank 14, which no code has.
            If onthetop > 400 Then
                Dpoint = onthetop - 299
                Dpoint2 = onthetop - 199
            ElseIf onthetop > 300 Then
                Dpoint = onthetop - 199
                Dpoint2 = onthetop - 99
            ElseIf onthetop > 200 Then
                Dpoint = onthetop + 101
                Dpoint2 = onthetop + 201
            Else
                Dpoint = onthetop + 201
                Dpoint2 = onthetop + 301
            End If
            For col2 = 1 To 7
                ' For an empty col2, row 19 is 0, so the lookup reads its row 0 value, which is 0
                ' and matches no target. Empty piles are filled only by anyKings. An empty col1 gives
                ' onthetop 0, which moves nothing.
                cardup = board(col2, 19)
                If onthetop > 0 And (board(col2, cardup) = Dpoint Or board(col2, cardup) = Dpoint2) Then
                    colup = col2
                    stopper = InputBox("Ready to move from Col. " + Convert.ToString(col1) + " to Col. " + Convert.ToString(colup))
                    Movestack(col1, colup)
                    madeaMove = True
                    ' Leaves right after one move because Movestack has changed the pointers of
                    ' both columns. PlayGame then starts its priority list again from AnyAces.
                    Exit Sub
                End If
            Next
        Next
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        movefromDeck()
    End Sub

    ''' <summary>
    ''' Applies the same rank-plus-one, other-pair rule as moveonBoard to the playable deck card,
    ''' placing it on the first column that fits.
    ''' </summary>
    Private Sub movefromDeck()
        Dim c As Integer
        Dim newplace As Integer
        Dim Dpoint As Integer
        Dim Dpoint2 As Integer
        madeaMove = False
        ' Only the last turned card, at deck3ptr, can be played. With none showing, deck3ptr is 0
        ' and c is 0, which plays nothing.
        c = board(0, deck3ptr)
        If c > 400 Then
            Dpoint = c - 299
            Dpoint2 = c - 199
        ElseIf c > 300 Then
            Dpoint = c - 199
            Dpoint2 = c - 99
        ElseIf c > 200 Then
            Dpoint = c + 101
            Dpoint2 = c + 201
        Else
            Dpoint = c + 201
            Dpoint2 = c + 301
        End If
        For col = 1 To 7
            newplace = board(col, 19)
            '*** First column that has a match -put it on the Board        
            If c > 0 And (board(col, newplace) = Dpoint Or board(col, newplace) = Dpoint2) Then
                stopper = InputBox("Ready to move from Deck to Col. " + Convert.ToString(col))
                ' The card goes one row past the last card and row 19 is raised. Row 0 stays put,
                ' because the target column was not empty and its face-up run just gets longer.
                board(col, board(col, 19) + 1) = board(0, deck3ptr)
                board(col, 19) += 1
                getPic(col, board(col, 19), board(col, board(col, 19)))
                madeaMove = True
                ' UpdateDeck runs after the copy because it zeroes board(0, deck3ptr).
                UpdateDeck()
                Show19s()
                Exit For
            End If
        Next
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Draw3()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        PlayCardsUp()
    End Sub

    ''' <summary>
    ''' For each foundation, the next card needed is the top code plus 1, the same suit one rank
    ''' higher; for example, 104 needs 105. Because codes are unique and nextaceup is not
    ''' recomputed, each foundation gains at most one card per call.
    ''' </summary>
    Private Sub PlayCardsUp()
        Dim nextaceup As Integer
        madeaMove = False
        ' *** In this sub just card by card or ace by ace (top TopRow-board(8,r))
        '*** and go through the board (top to bottom, both decks) to
        '*** find card (if any) with denom of cardup +1
        For r = 1 To 4
            nextaceup = board(8, r) + 1
            ' Empty foundations skip the column scan. For them the deck check compares against 1,
            ' which no card code equals, so aces only go up through AnyAces.
            If board(8, r) > 0 Then
                For col = 1 To 7
                    If nextaceup = board(col, board(col, 19)) Then
                        stopper = InputBox("Ready to move up Card from Col. " + Convert.ToString(col))
                        board(8, r) = nextaceup
                        getPic(8, r, nextaceup)
                        ' The card is zeroed and blanked, row 19 drops by one, and the new last
                        ' card is drawn face up.
                        board(col, board(col, 19)) = 0
                        getPic(col, board(col, 19), 0)
                        board(col, 19) -= 1
                        getPic(col, board(col, 19), board(col, board(col, 19)))
                        madeaMove = True
                        ' When the removed card was the only face-up one, row 0 follows row 19
                        ' down; if the column has emptied, both become 0.
                        If board(col, 0) > board(col, 19) Then
                            board(col, 0) = board(col, 19)
                        End If
                        Show19s()
                    End If
                Next
            End If
            If nextaceup = board(0, deck3ptr) Then
                stopper = InputBox("Ready to move up Card from Deck")
                board(8, r) = nextaceup
                getPic(8, r, nextaceup)
                madeaMove = True
                UpdateDeck()
                Show19s()
            End If
        Next

        '*** Check for a win - only when the first pile is up to its King
        '*** Since last 2 digits give denom
        If board(8, 1) Mod 100 = 13 Then
            ' The suit hundreds sum to a multiple of 100, so Mod 100 leaves the sum of the ranks.
            ' Since each rank is at most 13, only 213+313+413 = 939 gives 39 and, with 13 added,
            ' 52.
            totalup = (board(8, 2) + board(8, 3) + board(8, 4)) Mod 100 + 13
            If totalup = 52 Then
                stopper = InputBox("You are the BIG Winner!!  Program will EXIT!")
                ' Setting gameon False afterwards ends the PlayGame loop.
                LogResults()
                gameon = False
            End If
        End If

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        anyKings()
    End Sub

    ''' <summary>
    ''' Moves a King-headed face-up run into an empty column, then a King from the deck if a column
    ''' is still empty.
    ''' </summary>
    Private Sub anyKings()
        Dim t As Integer
        madeaMove = False
        FindEmptyCol()
        '*** look at every col and find out if it's got King on top with cards below it
        '*** if so, and there is an empty col, move it
        For col = 1 To 7
            ' Reads the head of the face-up run through row 0.
            t = board(col, board(col, 0))
            For king = 113 To 413 Step 100
                ' A row 0 above 1 means cards lie under the King; a King already at row 1 fills
                ' its column, so moving it would change nothing.
                If t = king And board(col, 0) > 1 Then
                    haveKing = True
                    ' empty is the highest-numbered empty column. FindEmptyCol runs again after
                    ' the move because the target is now filled and the source may have emptied.
                    ' Exit For leaves only the King loop, so later columns are still checked.
                    If emptyCol Then
                        stopper = InputBox("Ready to move King from Col. " + Convert.ToString(col) + " to Col. " + Convert.ToString(empty))
                        Movestack(col, empty)
                        madeaMove = True
                        FindEmptyCol()
                        Exit For
                    End If
                End If
            Next
        Next
        '*** Need to check to see if there is a King in Deck with empty(s) and if so move it
        If board(0, deck3ptr) Mod 100 = 13 Then
            If emptyCol Then
                stopper = InputBox("Ready to move King from Deck to Col. " + Convert.ToString(empty))
                ' A King from the deck starts the empty column at row 1, with both its row 0 and
                ' row 19 pointers set to 1.
                board(empty, 1) = board(0, deck3ptr)
                board(empty, 0) = 1
                board(empty, 19) = 1
                getPic(empty, 1, board(0, deck3ptr))
                madeaMove = True
                UpdateDeck()
            End If
        End If

        Show19s()
    End Sub

    ''' <summary>
    ''' Turns up to three deck cards into column 0 starting at place, unless the pass limit has been
    ''' reached.
    ''' </summary>
    Private Sub Draw3()
        '*** Turn up to 3 cards from the deck, starting at place (global)
        '*** deck3ptr is left on the last card turned up
        '*** end of cycle happens when place passes the size of the deck:
        '*** place goes back to 1 and cycle is bumped

        If cycle = 4 Then
            ' Deal leaves cycle at 1 and each wrap of place adds 1, so this branch is reached on
            ' the first call after the third wrap. It returns before the redraw, leaving the
            ' display unchanged.
            stopper = InputBox("This is END OF GAME! Program will EXIT!")
            LogResults()
            gameon = False
            Exit Sub
        Else
            For ddx = 1 To 3
                ' Example: decksize 5 and place 4. ddx 1 turns deck(4) and place becomes 5. ddx 2
                ' turns deck(5); place is not below 5, so place resets to 1, cycle rises, slot 3
                ' is cleared and deck3ptr stays 2.
                board(0, ddx) = deck(place)
                '*** Save last card displayed - used to decrement later
                deck3ptr = ddx
                If place < decksize Then
                    place = place + 1
                Else
                    place = 1
                    cycle += 1
                    'break from loop at end of deck, clearing the unused spots
                    If ddx = 1 Then
                        board(0, 2) = 0
                        board(0, 3) = 0
                    End If
                    If ddx = 2 Then
                        board(0, 3) = 0
                    End If
                    Exit For
                End If
            Next
        End If
        ' Cleared slots hold 0, which getPic draws as the blank image.
        getPic(0, 1, board(0, 1))
        getPic(0, 2, board(0, 2))
        getPic(0, 3, board(0, 3))
        Show19s()
    End Sub

    ''' <summary>
    ''' Removes the played turned card from column 0 and from deck, then sets place so that Draw3
    ''' continues with the card that followed it.
    ''' </summary>
    Private Sub UpdateDeck()
        '*** Need to delete the card from the deck
        board(0, deck3ptr) = 0
        getPic(0, deck3ptr, 0)
        deck3ptr = deck3ptr - 1
        '*** First change the played card to 0 and bump other cards down one (if place>1)
        If place > 1 Then
            ' With place above 1, the turned card is deck(place-1), because Draw3 moved place past
            ' it. Example: after turning 1 to 3, place is 4. Playing the third card zeroes
            ' deck(3), place becomes 3, and DeckShorten moves old deck(4) into slot 3 as the next
            ' card to turn.
            deck(place - 1) = 0
            place -= 1
            DeckShorten()
        Else
            ' place 1 means Draw3 wrapped on this card, so it is deck(decksize). Lowering the size
            ' drops it without any shifting.
            deck(decksize) = 0
            decksize -= 1
        End If

        '*** When the shown cards are down to 0, show the previous card
        If deck3ptr = 0 Then
            ' When all shown cards are played, the card before them is shown in slot 1 so it can
            ' be played. At place 1 that card wraps to deck(decksize), which has been turned
            ' before only after a full pass, hence the cycle > 1 test.
            If place = 1 Then
                '*** Check to see if we are at end of a cycle
                If cycle > 1 Then
                    board(0, 1) = deck(decksize)
                    getPic(0, 1, board(0, 1))
                    deck3ptr = 1
                End If
            Else
                board(0, 1) = deck(place - 1)
                getPic(0, 1, board(0, 1))
                deck3ptr = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the single 0 step by step to the end. Example: deck a,b,0,c,d with decksize 5: i=3
    ''' gives a,b,c,0,d, then i=4 gives a,b,c,d,0, and decksize becomes 4.
    ''' </summary>
    Private Sub DeckShorten()
        '*** Find the 0 in the deck array (not going to the last element)
        '*** bump the following elements down by one, then
        '*** decrement the deck size (global var)
        For i = 1 To decksize - 1
            If deck(i) = 0 Then
                deck(i) = deck(i + 1)
                deck(i + 1) = 0
            End If
        Next
        decksize -= 1
    End Sub

    ''' <summary>
    ''' Moves the face-up run of column y, rows board(y,0) to board(y,19), onto the end of column z.
    ''' It keeps both columns' row 0 and row 19 pointers consistent and turns over the card left
    ''' exposed.
    ''' </summary>
    Private Sub Movestack(y As Integer, z As Integer)
        Dim cardstoput As Integer, top As Integer, toprow As Integer
        '*** For every row from top row of y to its bottom row
        '*** add (place sequentially) cards to next col z
        For Row = board(y, 0) To board(y, 19)
            ' Example: y's run in rows 4 to 6 onto a z whose last row is 9 fills z rows 10 to 12,
            ' leaving z's row 19 at 12.
            board(z, board(z, 19) + 1) = board(y, Row)
            board(z, 19) += 1
            toprow = board(z, 19)
            getPic(z, toprow, board(z, toprow))
            board(y, Row) = 0
            getPic(y, Row, 0)
        Next

        '*** determine how many cards are coming off top to limit row search
        cardstoput = board(y, 19) - board(y, 0) + 1
        '*** If moving card to empty col
        If board(z, 0) = 0 Then
            ' An empty target had row 19 of 0, so the moved head landed at row 1, and row 0 is set
            ' to match.
            board(z, 0) = 1
        End If
        ' The new last card of y is the one just above the old head. If the head was at row 1, row
        ' 0 becomes 0 and row 19 below also reaches 0, which is the empty mark FindEmptyCol looks
        ' for.
        board(y, 0) = board(y, 0) - 1
        '*** Checking to see if there is a card underneath
        '*** If so change picture to show it as face up
        If board(y, 0) > 0 Then
            top = board(y, 0)
            getPic(y, top, board(y, top))
        End If
        ' cardstoput came from the pointers before they changed. For rows 4 to 6 it is 3, so row
        ' 19 goes from 6 to 3, matching the new row 0.
        board(y, 19) = board(y, 19) - cardstoput
        Show19s()
    End Sub

    ''' <summary>
    ''' A row 0 of 0 marks an empty column. The loop does not stop at the first one, so with columns
    ''' 2 and 5 empty, empty ends as 5.
    ''' </summary>
    Private Sub FindEmptyCol()
        emptyCol = False
        empty = 0
        '*** Used to find empty cols when there is a King to put there
        For c = 1 To 7
            If board(c, 0) = 0 Then
                emptyCol = True
                empty = c
            End If
        Next
    End Sub

    Private Sub LogResults()
        Dim total As Integer = 0
        Dim path As String
        gamenum += 1
        ' The suit hundreds vanish under Mod 100, leaving the number of cards put up. Example:
        ' 105+203+0+401 = 709, and Mod 100 gives 9 = 5+3+1.
        total = (board(8, 1) + board(8, 2) + board(8, 3) + board(8, 4)) Mod 100
        moneyTotal = moneyTotal + (5 * total)
        ' The log file goes into the user's Documents folder. The True argument to StreamWriter
        ' appends, creating the file if it is absent.
        path = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        Using output As IO.StreamWriter = New IO.StreamWriter(path + "\getest.txt", True)
            ' Each line holds the game number, the current time, the cards put up, the running
            ' account and the shuffle's first three codes from TextBox22.
            output.WriteLine(gamenum & "  " & Date.Now & "  " & "Cards Put Up = " & total & "  " & "Account = $ " & moneyTotal & ".00  Deal was " & TextBox22.Text)

        End Using
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        PlayGame()
    End Sub

    ''' <summary>
    ''' Runs a whole game: it tries aces, Kings, moves between columns, deck to column, then cards
    ''' to the foundations, restarting from aces after any move. It calls Draw3 only when none of
    ''' these moved anything, and loops until gameon is False.
    ''' </summary>
    Private Sub PlayGame()
        NewGame()
        Shuffle()
        Deal()
        ' Each routine clears madeaMove on entry, so the flag reflects only the call just made.
        ' The InputBoxes inside the routines pause this loop before each move.
        While gameon
            AnyAces()
            If madeaMove Then
                madeaMove = False
            Else
                anyKings()
                If madeaMove Then
                    madeaMove = False
                Else
                    moveonBoard()
                    If madeaMove Then
                        madeaMove = False
                    Else
                        movefromDeck()
                        If madeaMove Then
                            madeaMove = False
                        Else
                            PlayCardsUp()
                            If madeaMove Then
                                madeaMove = False
                            Else
                                If gameon = False Then Exit Sub
                                Draw3()
                            End If
                        End If
                    End If
                End If
            End If
        End While
    End Sub

    ''' <summary>
    ''' Shows the internal state for checking: row 19 of each column in TextBox1 to TextBox7 and row
    ''' 0 in TextBox8 to TextBox14. TextBox15 to TextBox18 show cycle, deck3ptr, place and decksize,
    ''' and TextBox19 to TextBox21 show the three turned-card codes.
    ''' </summary>
    Private Sub Show19s()
        TextBox1.Text = Convert.ToString(board(1, 19))
        TextBox2.Text = Convert.ToString(board(2, 19))
        TextBox3.Text = Convert.ToString(board(3, 19))
        TextBox4.Text = Convert.ToString(board(4, 19))
        TextBox5.Text = Convert.ToString(board(5, 19))
        TextBox6.Text = Convert.ToString(board(6, 19))
        TextBox7.Text = Convert.ToString(board(7, 19))

        TextBox8.Text = Convert.ToString(board(1, 0))
        TextBox9.Text = Convert.ToString(board(2, 0))
        TextBox10.Text = Convert.ToString(board(3, 0))
        TextBox11.Text = Convert.ToString(board(4, 0))
        TextBox12.Text = Convert.ToString(board(5, 0))
        TextBox13.Text = Convert.ToString(board(6, 0))
        TextBox14.Text = Convert.ToString(board(7, 0))

        TextBox15.Text = Convert.ToString(cycle)
        TextBox16.Text = Convert.ToString(deck3ptr)
        TextBox17.Text = Convert.ToString(place)
        TextBox18.Text = Convert.ToString(decksize)

        TextBox19.Text = Convert.ToString(board(0, 1))
        TextBox20.Text = Convert.ToString(board(0, 2))
        TextBox21.Text = Convert.ToString(board(0, 3))

    End Sub

    ''' <summary>
    ''' z picks the image and (x, y) picks the picture box. For x, 0 means the turned deck slots, 1
    ''' to 7 the piles and 8 the foundations.
    ''' </summary>
    Private Sub getPic(x As Integer, y As Integer, z As Integer)
        ' 100 selects the card back used for face-down cards, and each code suit*100 + rank
        ' selects its own resource. Any other value, including 0, shows the blank image.
        If z = 100 Then
            piccard = My.Resources.Resource1.back
        ElseIf z = 101 Then
            piccard = My.Resources.Resource1._1s
        ElseIf z = 102 Then
            piccard = My.Resources.Resource1._2s
        ElseIf z = 103 Then
            piccard = My.Resources.Resource1._3s
        ElseIf z = 104 Then
            piccard = My.Resources.Resource1._4s
        ElseIf z = 105 Then
            piccard = My.Resources.Resource1._5s
        ElseIf z = 106 Then
            piccard = My.Resources.Resource1._6s
        ElseIf z = 107 Then
            piccard = My.Resources.Resource1._7s
        ElseIf z = 108 Then
            piccard = My.Resources.Resource1._8s
        ElseIf z = 109 Then
            piccard = My.Resources.Resource1._9s
        ElseIf z = 110 Then
            piccard = My.Resources.Resource1._10s
        ElseIf z = 111 Then
            piccard = My.Resources.Resource1._11s
        ElseIf z = 112 Then
            piccard = My.Resources.Resource1._12s
        ElseIf z = 113 Then
            piccard = My.Resources.Resource1._13s

        ElseIf z = 201 Then
            piccard = My.Resources.Resource1._1c
        ElseIf z = 202 Then
            piccard = My.Resources.Resource1._2c
        ElseIf z = 203 Then
            piccard = My.Resources.Resource1._3c
        ElseIf z = 204 Then
            piccard = My.Resources.Resource1._4c
        ElseIf z = 205 Then
            piccard = My.Resources.Resource1._5c
        ElseIf z = 206 Then
            piccard = My.Resources.Resource1._6c
        ElseIf z = 207 Then
            piccard = My.Resources.Resource1._7c
        ElseIf z = 208 Then
            piccard = My.Resources.Resource1._8c
        ElseIf z = 209 Then
            piccard = My.Resources.Resource1._9c
        ElseIf z = 210 Then
            piccard = My.Resources.Resource1._10c
        ElseIf z = 211 Then
            piccard = My.Resources.Resource1._11c
        ElseIf z = 212 Then
            piccard = My.Resources.Resource1._12c
        ElseIf z = 213 Then
            piccard = My.Resources.Resource1._13c

        ElseIf z = 301 Then
            piccard = My.Resources.Resource1._1d
        ElseIf z = 302 Then
            piccard = My.Resources.Resource1._2d
        ElseIf z = 303 Then
            piccard = My.Resources.Resource1._3d
        ElseIf z = 304 Then
            piccard = My.Resources.Resource1._4d
        ElseIf z = 305 Then
            piccard = My.Resources.Resource1._5d
        ElseIf z = 306 Then
            piccard = My.Resources.Resource1._6d
        ElseIf z = 307 Then
            piccard = My.Resources.Resource1._7d
        ElseIf z = 308 Then
            piccard = My.Resources.Resource1._8d
        ElseIf z = 309 Then
            piccard = My.Resources.Resource1._9d
        ElseIf z = 310 Then
            piccard = My.Resources.Resource1._10d
        ElseIf z = 311 Then
            piccard = My.Resources.Resource1._11d
        ElseIf z = 312 Then
            piccard = My.Resources.Resource1._12d
        ElseIf z = 313 Then
            piccard = My.Resources.Resource1._13d

        ElseIf z = 401 Then
            piccard = My.Resources.Resource1._1h
        ElseIf z = 402 Then
            piccard = My.Resources.Resource1._2h
        ElseIf z = 403 Then
            piccard = My.Resources.Resource1._3h
        ElseIf z = 404 Then
            piccard = My.Resources.Resource1._4h
        ElseIf z = 405 Then
            piccard = My.Resources.Resource1._5h
        ElseIf z = 406 Then
            piccard = My.Resources.Resource1._6h
        ElseIf z = 407 Then
            piccard = My.Resources.Resource1._7h
        ElseIf z = 408 Then
            piccard = My.Resources.Resource1._8h
        ElseIf z = 409 Then
            piccard = My.Resources.Resource1._9h
        ElseIf z = 410 Then
            piccard = My.Resources.Resource1._10h
        ElseIf z = 411 Then
            piccard = My.Resources.Resource1._11h
        ElseIf z = 412 Then
            piccard = My.Resources.Resource1._12h
        ElseIf z = 413 Then
            piccard = My.Resources.Resource1._13h
        Else
            piccard = My.Resources.Resource1._0
        End If

        ' x 0 maps slots 1 to 3 to PictureBox1 to PictureBox3. Pile x has boxes for rows 1 to
        ' 11+x. x 8 maps rows 1 to 4 to PictureBox5 to PictureBox8.
        If x = 0 Then
            If y = 1 Then
                facebox = PictureBox1
            ElseIf y = 2 Then
                facebox = PictureBox2
            ElseIf y = 3 Then
                facebox = PictureBox3
            End If
        ElseIf x = 1 Then
            If y = 1 Then
                facebox = PictureBox9
            ElseIf y = 2 Then
                facebox = PictureBox37
            ElseIf y = 3 Then
                facebox = PictureBox38
            ElseIf y = 4 Then
                facebox = PictureBox40
            ElseIf y = 5 Then
                facebox = PictureBox43
            ElseIf y = 6 Then
                facebox = PictureBox47
            ElseIf y = 7 Then
                facebox = PictureBox52
            ElseIf y = 8 Then
                facebox = PictureBox58
            ElseIf y = 9 Then
                facebox = PictureBox65
            ElseIf y = 10 Then
                facebox = PictureBox72
            ElseIf y = 11 Then
                facebox = PictureBox79
            ElseIf y = 12 Then
                facebox = PictureBox86
            End If
        ElseIf x = 2 Then
            If y = 1 Then
                facebox = PictureBox10
            ElseIf y = 2 Then
                facebox = PictureBox16
            ElseIf y = 3 Then
                facebox = PictureBox39
            ElseIf y = 4 Then
                facebox = PictureBox41
            ElseIf y = 5 Then
                facebox = PictureBox44
            ElseIf y = 6 Then
                facebox = PictureBox48
            ElseIf y = 7 Then
                facebox = PictureBox53
            ElseIf y = 8 Then
                facebox = PictureBox59
            ElseIf y = 9 Then
                facebox = PictureBox66
            ElseIf y = 10 Then
                facebox = PictureBox73
            ElseIf y = 11 Then
                facebox = PictureBox80
            ElseIf y = 12 Then
                facebox = PictureBox87
            ElseIf y = 13 Then
                facebox = PictureBox93
            End If
        ElseIf x = 3 Then
            If y = 1 Then
                facebox = PictureBox11
            ElseIf y = 2 Then
                facebox = PictureBox17
            ElseIf y = 3 Then
                facebox = PictureBox18
            ElseIf y = 4 Then
                facebox = PictureBox42
            ElseIf y = 5 Then
                facebox = PictureBox45
            ElseIf y = 6 Then
                facebox = PictureBox49
            ElseIf y = 7 Then
                facebox = PictureBox54
            ElseIf y = 8 Then
                facebox = PictureBox60
            ElseIf y = 9 Then
                facebox = PictureBox67
            ElseIf y = 10 Then
                facebox = PictureBox74
            ElseIf y = 11 Then
                facebox = PictureBox81
            ElseIf y = 12 Then
                facebox = PictureBox88
            ElseIf y = 13 Then
                facebox = PictureBox94
            ElseIf y = 14 Then
                facebox = PictureBox99
            End If

        ElseIf x = 4 Then
            If y = 1 Then
                facebox = PictureBox12
            ElseIf y = 2 Then
                facebox = PictureBox19
            ElseIf y = 3 Then
                facebox = PictureBox20
            ElseIf y = 4 Then
                facebox = PictureBox21
            ElseIf y = 5 Then
                facebox = PictureBox46
            ElseIf y = 6 Then
                facebox = PictureBox50
            ElseIf y = 7 Then
                facebox = PictureBox55
            ElseIf y = 8 Then
                facebox = PictureBox61
            ElseIf y = 9 Then
                facebox = PictureBox68
            ElseIf y = 10 Then
                facebox = PictureBox75
            ElseIf y = 11 Then
                facebox = PictureBox82
            ElseIf y = 12 Then
                facebox = PictureBox89
            ElseIf y = 13 Then
                facebox = PictureBox95
            ElseIf y = 14 Then
                facebox = PictureBox100
            ElseIf y = 15 Then
                facebox = PictureBox104
            End If

        ElseIf x = 5 Then
            If y = 1 Then
                facebox = PictureBox13
            ElseIf y = 2 Then
                facebox = PictureBox22
            ElseIf y = 3 Then
                facebox = PictureBox23
            ElseIf y = 4 Then
                facebox = PictureBox24
            ElseIf y = 5 Then
                facebox = PictureBox25
            ElseIf y = 6 Then
                facebox = PictureBox51
            ElseIf y = 7 Then
                facebox = PictureBox56
            ElseIf y = 8 Then
                facebox = PictureBox62
            ElseIf y = 9 Then
                facebox = PictureBox69
            ElseIf y = 10 Then
                facebox = PictureBox76
            ElseIf y = 11 Then
                facebox = PictureBox83
            ElseIf y = 12 Then
                facebox = PictureBox90
            ElseIf y = 13 Then
                facebox = PictureBox96
            ElseIf y = 14 Then
                facebox = PictureBox101
            ElseIf y = 15 Then
                facebox = PictureBox105
            ElseIf y = 16 Then
                facebox = PictureBox108
            End If
        ElseIf x = 6 Then
            If y = 1 Then
                facebox = PictureBox14
            ElseIf y = 2 Then
                facebox = PictureBox26
            ElseIf y = 3 Then
                facebox = PictureBox27
            ElseIf y = 4 Then
                facebox = PictureBox28
            ElseIf y = 5 Then
                facebox = PictureBox29
            ElseIf y = 6 Then
                facebox = PictureBox30
            ElseIf y = 7 Then
                facebox = PictureBox57
            ElseIf y = 8 Then
                facebox = PictureBox63
            ElseIf y = 9 Then
                facebox = PictureBox70
            ElseIf y = 10 Then
                facebox = PictureBox77
            ElseIf y = 11 Then
                facebox = PictureBox84
            ElseIf y = 12 Then
                facebox = PictureBox91
            ElseIf y = 13 Then
                facebox = PictureBox97
            ElseIf y = 14 Then
                facebox = PictureBox102
            ElseIf y = 15 Then
                facebox = PictureBox106
            ElseIf y = 16 Then
                facebox = PictureBox109
            ElseIf y = 17 Then
                facebox = PictureBox111
            End If
        ElseIf x = 7 Then
            If y = 1 Then
                facebox = PictureBox15
            ElseIf y = 2 Then
                facebox = PictureBox31
            ElseIf y = 3 Then
                facebox = PictureBox32
            ElseIf y = 4 Then
                facebox = PictureBox33
            ElseIf y = 5 Then
                facebox = PictureBox34
            ElseIf y = 6 Then
                facebox = PictureBox35
            ElseIf y = 7 Then
                facebox = PictureBox36
            ElseIf y = 8 Then
                facebox = PictureBox64
            ElseIf y = 9 Then
                facebox = PictureBox71
            ElseIf y = 10 Then
                facebox = PictureBox78
            ElseIf y = 11 Then
                facebox = PictureBox85
            ElseIf y = 12 Then
                facebox = PictureBox92
            ElseIf y = 13 Then
                facebox = PictureBox98
            ElseIf y = 14 Then
                facebox = PictureBox103
            ElseIf y = 15 Then
                facebox = PictureBox107
            ElseIf y = 16 Then
                facebox = PictureBox110
            ElseIf y = 17 Then
                facebox = PictureBox112
            ElseIf y = 18 Then
                facebox = PictureBox113
            End If

        ElseIf x = 8 Then
            If y = 1 Then
                facebox = PictureBox5
            ElseIf y = 2 Then
                facebox = PictureBox6
            ElseIf y = 3 Then
                facebox = PictureBox7
            ElseIf y = 4 Then
                facebox = PictureBox8
            End If
        End If

        ' Only this one box is redrawn; callers update each changed cell with their own getPic
        ' call.
        facebox.Image = piccard

    End Sub
End Class
