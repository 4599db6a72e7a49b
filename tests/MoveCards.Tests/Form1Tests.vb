''' <summary>
''' Each test drives a Form1 through its buttons. A timer on the test's own thread answers every
''' InputBox a move opens with OK. Form1's arrays are Shared, so these tests run one at a time.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private form As MoveCards.Form1
    ''' <summary>
    ''' Declared WithEvents so that Answer can handle its Tick. It is a WinForms timer, so it ticks
    ''' on this thread whenever a message loop runs, including the loop of a modal InputBox, which
    ''' this thread is blocked inside.
    ''' </summary>
    Private WithEvents answerer As Timer
    ''' <summary>
    ''' Counts the dialogs Answer has closed. AClickThatFindsNoMoveChangesNothing asserts it stays
    ''' 0, showing that no move opened an InputBox.
    ''' </summary>
    Private answered As Integer

    ''' <summary>
    ''' GameEndLine counts this file's lines before a click, so that only the line Form1 appends at
    ''' game end is read.
    ''' </summary>
    Private Shared ReadOnly logPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "getest.txt")

    ''' <summary>Shows a new Form1 and starts answering its InputBoxes on this thread.</summary>
    Private Sub Open()
        form = New MoveCards.Form1
        form.Show()
        answerer = New Timer With {.Interval = 10}
        answerer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Every test calls Open first, so both fields are set by the time the test framework
        ' disposes this instance.
        answerer.Stop()
        form.Dispose()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles answerer.Tick
        ' The forms are copied with ToArray because setting DialogResult closes a modal form,
        ' which changes OpenForms during the loop. Any open form that is not a Form1 is taken to
        ' be an InputBox and accepted.
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not TypeOf open Is MoveCards.Form1 Then
                open.DialogResult = DialogResult.OK
                answered += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads a private field by reflection. For a Shared field, GetValue ignores the form. Arrays
    ''' come back by reference, so writes through Board or Field("cards") change Form1's own arrays.
    ''' </summary>
    Private Function Field(name As String) As Object
        Return GetType(MoveCards.Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Function Board() As Integer(,)
        Return Field("board")
    End Function

    Private Function Deck() As Integer()
        Return Field("deck")
    End Function

    ''' <summary>
    ''' New Game, Shuffle, then Deal Cards with a known order. ends(c - 1) gives the last cards of
    ''' pile c, the final one face up; deckCards gives deck(1), deck(2), ...; a 0 or a place not
    ''' given takes the lowest code that nothing names.
    ''' </summary>
    Private Sub DealKnown(ends As Integer()(), deckCards As Integer())
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        ' Builds the order that the loops below follow: row by row, one card on each pile from row
        ' to 7, so pile c gets c cards.
        Dim order As New List(Of Integer)
        For row = 1 To 7
            For col = row To 7
                Dim given = ends(col - 1)
                ' Maps a row to the given tail of pile col. For pile 3 with {305, 301}, rows 1, 2
                ' and 3 give i = -1, 0, 1: an unnamed card, then 305, then 301 face up.
                Dim i = row - (col - given.Length) - 1
                order.Add(If(i >= 0, given(i), 0))
            Next
        Next
        ' The 24 deck cards fill cards(29..52), so deckCards {0, 0, 201} puts 201 into cards(31),
        ' the third card turned.
        For i = 0 To 23
            order.Add(If(i < deckCards.Length, deckCards(i), 0))
        Next
        ' Zeros are filled with unnamed codes in AllCodes order, lowest first.
        Dim unnamed As New Queue(Of Integer)(AllCodes().Where(Function(code) Not order.Contains(code)))
        ' cards(0) is left unused; cards(1..52) are overwritten in place before Button3 deals from
        ' them.
        Dim cards As Integer() = Field("cards")
        For i = 1 To 52
            cards(i) = If(order(i - 1) = 0, unnamed.Dequeue(), order(i - 1))
        Next
        form.Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs a click that ends the game (the loop flag cleared) and returns the one line it
    ''' appended to getest.txt.
    ''' </summary>
    Private Function GameEndLine(click As Button) As String
        ' The log may not exist before the first game, in which case the count is 0.
        Dim before = If(IO.File.Exists(logPath), IO.File.ReadAllLines(logPath).Length, 0)
        click.PerformClick()
        Assert.False(Field("gameon"))
        ' Assert.Single fails unless the click appended exactly one line.
        Return Assert.Single(IO.File.ReadAllLines(logPath).Skip(before))
    End Function

    Private Shared Function AllCodes() As IEnumerable(Of Integer)
        ' A code is suit * 100 + rank, so 412 is rank 12 of suit 4; rank 1 is an Ace and rank 13 a
        ' King.
        Return From s In Enumerable.Range(1, 4) From r In Enumerable.Range(1, 13) Select code = s * 100 + r
    End Function

    Private Function CardsPutUp() As Integer
        ' board(8, r) holds the top card put up for suit r. Its rank is how many cards of that
        ' suit are up, for example 102 gives 2, and an empty slot gives 0.
        Return Enumerable.Range(1, 4).Sum(Function(r) Board()(8, r) Mod 100)
    End Function

    <Fact>
    Public Sub NewGameAndShuffleMakeAFullDeckAndShowTheFirstThree()
        Open()
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        Dim cards As Integer() = Field("cards")
        Assert.Equal(AllCodes(), cards.Skip(1).OrderBy(Function(c) c))
        Assert.Equal(cards(1) & ",  " & cards(2) & ",  " & cards(3), form.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub DealCardsLaysOutThePilesAndTurnsThreeDeckCards()
        Open()
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        form.Button3.PerformClick()
        Dim cards As Integer() = Field("cards")
        For c = 1 To 7
            ' As these asserts use them, board(c, 0) is the row of the first face-up card and
            ' board(c, 19) the row of the last card; right after the deal both equal c.
            Assert.Equal({c, c}, {Board()(c, 0), Board()(c, 19)})
            For row = 1 To c
                Assert.NotEqual(0, Board()(c, row))
            Next
            Assert.Equal(0, Board()(c, c + 1))
        Next
        Assert.Equal(cards.Skip(29).Take(3), {Board()(0, 1), Board()(0, 2), Board()(0, 3)})
        Assert.Equal({"1", "3", "4", "24"}, {form.TextBox15.Text, form.TextBox16.Text, form.TextBox17.Text, form.TextBox18.Text})
        Assert.Equal({cards(29), cards(30), cards(31)}.Select(Function(c) CStr(c)), {form.TextBox19.Text, form.TextBox20.Text, form.TextBox21.Text})
    End Sub

    <Fact>
    Public Sub AnyAcesPutsUpAcesFromPileEndsAndTheDeck()
        Open()
        ' Aces are 101 and 301 at pile ends and 201 as the third turned card. After Button4, pile
        ' 1 is empty, 305 is left face up in pile 3, and one deck card is gone.
        DealKnown({({101}), ({112}), ({305, 301}), ({210}), ({109}), ({208}), ({407})}, {0, 0, 201})
        form.Button4.PerformClick()
        Assert.Equal({101, 201, 301, 0}, {Board()(8, 1), Board()(8, 2), Board()(8, 3), Board()(8, 4)})
        Assert.Equal({0, 0}, {Board()(1, 0), Board()(1, 19)})
        Assert.Equal({2, 2, 305}, {Board()(3, 0), Board()(3, 19), Board()(3, 2)})
        Assert.Equal({2, 3, 23}, {Field("deck3ptr"), Field("place"), Field("decksize")})

        ' An Ace played from the deck onto a two ends a run of two; putting it up leaves the two
        ' as the run's first card.
        DealKnown({({110}), ({112}), ({209, 302}), ({312}), ({108}), ({208}), ({407})}, {0, 0, 101})
        form.Button6.PerformClick()
        form.Button4.PerformClick()
        Assert.Equal({101, 3, 3, 302}, {Board()(8, 1), Board()(3, 0), Board()(3, 19), Board()(3, 3)})
    End Sub

    <Fact>
    Public Sub AnyKingsMovesAKingToAnEmptyPile()
        Open()
        ' Button4 empties pile 1 by putting up 101; Button9 then moves the King 113 there and
        ' leaves 305 at the end of pile 4.
        DealKnown({({101}), ({112}), ({210}), ({305, 113}), ({109}), ({208}), ({407})}, {0, 0, 204})
        form.Button4.PerformClick()
        form.Button9.PerformClick()
        Assert.Equal({1, 1, 113}, {Board()(1, 0), Board()(1, 19), Board()(1, 1)})
        Assert.Equal({3, 3, 0}, {Board()(4, 0), Board()(4, 19), Board()(4, 4)})

        DealKnown({({101}), ({112}), ({210}), ({312}), ({109}), ({208}), ({407})}, {0, 0, 213})
        form.Button4.PerformClick()
        form.Button9.PerformClick()
        Assert.Equal({1, 1, 213}, {Board()(1, 0), Board()(1, 19), Board()(1, 1)})
        Assert.Equal({2, 23}, {Field("deck3ptr"), Field("decksize")})
    End Sub

    <Fact>
    Public Sub MoveOnBoardMovesAFaceUpRunAndTurnsTheCardUnder()
        Open()
        ' The first click puts 405 onto 106. The second moves the run 106, 405 onto 307 at pile 6
        ' and turns 108 in pile 5.
        DealKnown({({110}), ({112, 405}), ({209}), ({312}), ({108, 106}), ({307}), ({202})}, {})
        form.Button5.PerformClick()
        Assert.Equal({1, 1}, {Board()(2, 0), Board()(2, 19)})
        form.Button5.PerformClick()
        Assert.Equal({6, 8, 106, 405}, {Board()(6, 0), Board()(6, 19), Board()(6, 7), Board()(6, 8)})
        Assert.Equal({4, 4, 108, 0}, {Board()(5, 0), Board()(5, 19), Board()(5, 4), Board()(5, 5)})

        ' A pile emptied by a move is no card to move onto an Ace.
        DealKnown({({110}), ({311}), ({201}), ({312}), ({108}), ({208}), ({405})}, {})
        form.Button5.PerformClick()
        form.Button5.PerformClick()
        Assert.Equal({0, 0, 3, 3}, {Board()(1, 0), Board()(1, 19), Board()(3, 19), Board()(2, 19)})
    End Sub

    <Fact>
    Public Sub MoveFromDeckPlaysTheTurnedCardOntoAPile()
        Open()
        ' The third turned card, 305, goes onto 206 at row 3 of pile 3, so that pile now ends at
        ' row 4.
        DealKnown({({110}), ({112}), ({206}), ({312}), ({109}), ({208}), ({407})}, {0, 0, 305})
        form.Button6.PerformClick()
        Assert.Equal({3, 4, 305}, {Board()(3, 0), Board()(3, 19), Board()(3, 4)})
        Assert.Equal({"3", "23"}, {form.TextBox17.Text, form.TextBox18.Text})

        ' Once all three turned cards are played, none shows and nothing goes onto an Ace.
        DealKnown({({110}), ({112}), ({201}), ({312}), ({108}), ({208}), ({405})}, {209, 310, 211})
        For i = 1 To 4
            form.Button6.PerformClick()
        Next
        Assert.Equal({7, 3, 0, 21}, {Board()(4, 19), Board()(3, 19), Field("deck3ptr"), Field("decksize")})
    End Sub

    <Fact>
    Public Sub Draw3TurnsThreeAClickAndEndsTheGameAtCycleFour()
        Open()
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        form.Button3.PerformClick()
        ' Each Draw 3 shows the next three deck cards, starting here at deck(4).
        form.Button7.PerformClick()
        Assert.Equal(Deck().Skip(4).Take(3), {Board()(0, 1), Board()(0, 2), Board()(0, 3)})
        For i = 2 To 7
            form.Button7.PerformClick()
        Next
        Assert.Equal(Deck().Skip(22).Take(3), {Board()(0, 1), Board()(0, 2), Board()(0, 3)})
        Assert.Equal({1, 2}, {Field("place"), Field("cycle")})
        ' 24 deck cards make eight clicks per cycle. The cycle reaches 4 after 23 clicks in all,
        ' and the 24th ends the game.
        For i = 1 To 16
            form.Button7.PerformClick()
        Next
        Assert.Equal({4, True}, {Field("cycle"), Field("gameon")})
        Assert.Contains("Cards Put Up = 0  ", GameEndLine(form.Button7))
    End Sub

    <Fact>
    Public Sub PlayCardsUpPutsUpTheNextCardOfASuitAndFindsAWin()
        Open()
        ' Button4 puts up 101 and 201; Button8 then puts up 102 from pile 2 and the turned 202.
        DealKnown({({101}), ({410, 102}), ({305, 201}), ({312}), ({109}), ({208}), ({407})}, {0, 0, 202})
        form.Button4.PerformClick()
        form.Button8.PerformClick()
        Assert.Equal({102, 202}, {Board()(8, 1), Board()(8, 2)})
        Assert.Equal({1, 1, 410}, {Board()(2, 0), Board()(2, 19), Board()(2, 1)})
        Assert.Equal({2, 23}, {Field("deck3ptr"), Field("decksize")})

        DealKnown({({113}), ({112}), ({210}), ({312}), ({109}), ({208}), ({407})}, {})
        ' Foundations are set through the returned reference so that only 113 is left. Putting it
        ' up makes 13 * 4 = 52 cards put up, which ends the game.
        Board()(8, 1) = 112
        Board()(8, 2) = 213
        Board()(8, 3) = 313
        Board()(8, 4) = 413
        Assert.Contains("Cards Put Up = 52  ", GameEndLine(form.Button8))
    End Sub

    <Fact>
    Public Sub PlayAGameLogsTheCardsPutUpAndTheAccount()
        Open()
        Dim line = GameEndLine(form.Button10)
        Dim n = CardsPutUp()
        Assert.StartsWith("1  ", line)
        ' The account is 5 per card put up less 52 per game; for example, 10 cards gives -2.
        Assert.EndsWith("  Cards Put Up = " & n & "  Account = $ " & (5 * n - 52) & ".00  Deal was " & form.TextBox22.Text, line)
    End Sub

    <Fact>
    Public Sub MovesFindOneRankHigherInTheOtherColourForEverySuit()
        Open()
        For Each pair In {(1, 3), (1, 4), (2, 3), (2, 4), (3, 1), (3, 2), (4, 1), (4, 2)}
            Dim suit = pair.Item1 * 100, other = pair.Item2 * 100
            ' Suits 1 and 2 share a colour, as do 3 and 4: suit 1 gives 200, 2 gives 100, 3 gives
            ' 400, and 4 gives 300.
            Dim sameColour = If(suit <= 200, 300 - suit, 700 - suit)
            ' Each same-colour six and ten lies next to an other-colour one. The five must go onto
            ' the other-colour six at pile 3, and the turned nine onto the other-colour ten at
            ' pile 5.
            DealKnown({({suit + 5}), ({sameColour + 6}), ({other + 6}), ({sameColour + 10}), ({other + 10}), ({113}), ({213})}, {0, 0, suit + 9})
            form.Button5.PerformClick()
            form.Button6.PerformClick()
            Assert.Equal({suit + 5, suit + 9}, {Board()(3, 4), Board()(5, 6)})
        Next
    End Sub

    <Fact>
    Public Sub PlayingTurnedDeckCardsKeepsPlaceOnTheNextCardToTurn()
        Open()
        Dim piles = {({110}), ({112}), ({206}), ({312}), ({109}), ({208}), ({407})}
        ' Draw shows 303, 204 and 305; the three plays stack them on 206. The deck closes up to
        ' 102, 103, 104, 105 with place on 104.
        DealKnown(piles, {102, 103, 104, 303, 204, 305, 105})
        form.Button7.PerformClick()
        For i = 1 To 3
            form.Button6.PerformClick()
        Next
        Assert.Equal({104, 1, 4, 21}, {Board()(0, 1), Field("deck3ptr"), Field("place"), Field("decksize")})
        Assert.Equal({102, 103, 104, 105}, Deck().Skip(1).Take(4))

        ' Seven draws show deck(22..24). Playing all three leaves 105 showing, with place back at
        ' 1.
        DealKnown(piles, Enumerable.Repeat(0, 20).Concat({105, 303, 204, 305}).ToArray())
        For i = 1 To 7
            form.Button7.PerformClick()
        Next
        For i = 1 To 3
            form.Button6.PerformClick()
        Next
        Assert.Equal({105, 1, 1, 21}, {Board()(0, 1), Field("deck3ptr"), Field("place"), Field("decksize")})
    End Sub

    <Fact>
    Public Sub AClickThatFindsNoMoveChangesNothing()
        Open()
        DealKnown({({113}), ({112}), ({210}), ({108}), ({205}), ({104}), ({209})}, {0, 0, 103})
        ' Cloning the Integer array keeps a separate copy of every cell to compare against
        ' afterwards.
        Dim before = Board().Clone()
        For Each click In {form.Button4, form.Button9, form.Button5, form.Button6, form.Button8}
            click.PerformClick()
        Next
        Assert.Equal(before, Board())
        Assert.Equal({3, 4, 24}, {Field("deck3ptr"), Field("place"), Field("decksize")})
        Assert.Equal(0, answered)
    End Sub

    <Fact>
    Public Sub TheAccountRunsAcrossGamesOnOneForm()
        Open()
        Dim first = GameEndLine(form.Button10)
        Dim second = GameEndLine(form.Button10)
        ' Pulls the signed whole-dollar account out of a log line.
        Dim account = Function(line As String) CInt(Regex.Match(line, "Account = \$ (-?\d+)\.00").Groups(1).Value)
        Assert.StartsWith("2  ", second)
        ' The account carries over from the first game: it rises by 5 for each card the second
        ' game put up and falls by 52.
        Assert.Equal(account(first) + 5 * CardsPutUp() - 52, account(second))
    End Sub
End Class
