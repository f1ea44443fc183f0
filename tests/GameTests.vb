<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays Form1 as a player does: fills its boxes, clicks its buttons and reads its labels. A timer
''' started before each click closes the message boxes the click shows and keeps their texts.
''' </summary>
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' Both the parsing in Money and the expected texts built with ToString("c", en) use en-US, so
    ''' the comma group separator and dollar sign match what the form shows.
    ''' </summary>
    Private ReadOnly en As New CultureInfo("en-US")
    Private ReadOnly game As CandyWars.Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own fresh Form1. The
    ''' culture is set on the thread before the form is built, so the form formats its labels in
    ''' en-US too.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = en
        game = New CandyWars.Form1
        ' Control.Visible reports False for children of a hidden form, so the form must be shown
        ' for the Visible assertions to hold.
        game.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        game.Dispose()
    End Sub

    Private Function Ctl(name As String) As Control
        ' The search reaches into nested containers. Single throws when no control, or more than
        ' one, carries the name, so a missing or duplicated control fails the test at once.
        Return game.Controls.Find(name, True).Single()
    End Function

    Private Function Texts(ParamArray names As String()) As String()
        Return names.Select(Function(name) Ctl(name).Text).ToArray()
    End Function

    Private Function Money(name As String) As Decimal
        ' The trailing percent sign is stripped so the interest rate label parses like the money
        ' labels, e.g. "2.05%" gives 2.05 and "$1,000.00" gives 1000.
        Return Decimal.Parse(Ctl(name).Text.TrimEnd("%"c), NumberStyles.Currency, en)
    End Function

    Private Sub Fill(name As String, text As String)
        Ctl(name).Text = text
    End Sub

    Private Sub Fill(boxes As String(), ParamArray counts As String())
        ' Boxes and counts pair up by index, so counts needs at least as many entries as boxes.
        For box = 0 To boxes.Length - 1
            Fill(boxes(box), counts(box))
        Next
    End Sub

    ''' <summary>
    ''' Clicks a button; returns the text of each message box it showed, by caption. Under Mono a
    ''' message box is a modal form that keeps its text in the field msgbox_text.
    ''' </summary>
    Private Function Press(name As String) As Dictionary(Of String, String)
        ' Keys are captions, so when two boxes share a caption, the later text replaces the
        ' earlier.
        Dim shown As New Dictionary(Of String, String)
        ' A Windows Forms timer ticks on the UI thread. It still ticks while a modal box runs its
        ' own message loop inside PerformClick, which is the only time the box exists.
        Using closer As New Timer With {.Interval = 20}
            AddHandler closer.Tick, Sub()
                                        ' Each tick closes at most one box, so several boxes shown
                                        ' in turn by one click are each closed on a later tick.
                                        Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(window) window.Modal)
                                        If box Is Nothing Then Return
                                        ' The text comes from the box's non-public field, because
                                        ' the form's own Text holds only the caption.
                                        shown(box.Text) = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                        box.Close()
                                    End Sub
            closer.Start()
            ' PerformClick runs the handler synchronously. It returns only after the timer has
            ' closed every box the handler showed, and then the Using stops the timer.
            DirectCast(Ctl(name), Button).PerformClick()
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' Visits a location until a visit is no bust. Given a name, enters it anew before each try,
    ''' so that the game stands at its start after the visit.
    ''' </summary>
    Private Sub Visit(Optional location As String = "btnClassroom", Optional name As String = Nothing)
        For tries = 1 To 100
            ' Each try enters a different name ("Player 1", "Player 2", …), so every fill really
            ' changes the text and restarts the game, undoing a bust before the next try.
            If name IsNot Nothing Then Fill("txtName", name & tries)
            If Not Press(location).ContainsKey("Busted!") Then Return
        Next
        ' The test fails with this reason rather than looping forever.
        Throw New Xunit.Sdk.XunitException("a hundred visits in a row were busts")
    End Sub

    Private Sub Begin()
        ' This leaves a fresh game after one classroom visit, with prices and the interest rate
        ' shown.
        Visit(name:="Player ")
    End Sub

    Private Sub Buy(ParamArray counts As String())
        Fill(buyBoxes, counts)
        ' Any refusal box is closed by Press and ignored here. Callers that need the outcome check
        ' the labels themselves.
        Press("btnBuy")
    End Sub

    Private ReadOnly buyBoxes As String() = {"txtBuyMints", "txtBuyChocolates", "txtBuyGum"}
    Private ReadOnly sellBoxes As String() = {"txtSellMints", "txtSellChocolate", "txtSellGum"}
    Private ReadOnly bankBoxes As String() = {"txtDeposit", "txtBorrow", "txtWithdraw"}
    ''' <summary>
    ''' The order is buy, then sell, then bank. Tests that fill or check all nine boxes use it.
    ''' </summary>
    Private ReadOnly nineBoxes As String() = buyBoxes.Concat(sellBoxes).Concat(bankBoxes).ToArray()
    Private ReadOnly held As String() = {"lblMints", "lblChocolate", "lblGum"}
    Private ReadOnly locations As String() = {"btnClassroom", "btnLunchroom", "btnPlayground"}

    <Fact>
    Public Sub NameEntry_StartsAGame()
        ' Entering the name alone starts the game, with no button pressed.
        Fill("txtName", "Ann")
        Assert.Equal("Ann", Ctl("lblName").Text)
        Assert.True(Ctl("lblName").Visible)
        Assert.Equal("31", Ctl("lblDaysLeft").Text)
        Assert.Equal("$1,000.00", Ctl("lblCash").Text)
        Assert.All(locations, Sub(location) Assert.True(Ctl(location).Visible))
        Assert.All(Texts(nineBoxes), Sub(box) Assert.Equal("0", box))
    End Sub

    <Fact>
    Public Sub NameEntry_MidGame_RestartsDaysCashCandyBankAndBoxes()
        ' Candy held, a bank balance, a spent day and every box set to 5 give the name entry
        ' something to reset in each place.
        Begin()
        Buy("2", "0", "0")
        Fill("txtDeposit", "100")
        Press("btnDeposit")
        Visit()
        For Each box In nineBoxes
            Fill(box, "5")
        Next
        Fill("txtName", "Bob")
        Assert.Equal("31", Ctl("lblDaysLeft").Text)
        Assert.Equal({"$1,000.00", "$0.00"}, Texts("lblCash", "lblBankBalance"))
        Assert.Equal({"0", "0", "0"}, Texts(held))
        Assert.All(Texts(nineBoxes), Sub(box) Assert.Equal("0", box))
    End Sub

    <Fact>
    Public Sub Visit_AtEachLocation_TakesADay_AndShowsPricesRateAndDebt()
        Fill("txtName", "Ann")
        For Each location In locations
            ' A bust takes no day and Visit retries past busts, so exactly one day passes per
            ' visit.
            Dim days = CInt(Ctl("lblDaysLeft").Text)
            Visit(location)
            Assert.Equal(days - 1, CInt(Ctl("lblDaysLeft").Text))
            Assert.False(Ctl("picRybo").Visible)
            Assert.Equal("$1,000.00", Ctl("lblDebt").Text)
            ' The rate must be one digit from 1 to 3, then ".0", then a digit from 1 to 8, then
            ' "%", e.g. "2.05%".
            Assert.Matches("^[1-3]\.0[1-8]%$", Ctl("lblInterestRate").Text)
            ' Each tuple names a price label and its inclusive range. The sell label must show the
            ' same text as the buy label.
            For Each price In {("MintPrice", 10D, 34.98D), ("ChocolatePrice", 70D, 239.98D), ("GumPrice", 200D, 449.98D)}
                Assert.InRange(Money("lbl" & price.Item1), price.Item2, price.Item3)
                Assert.Equal(Ctl("lbl" & price.Item1).Text, Ctl("lblSell" & price.Item1).Text)
            Next
            Assert.All({"btnBuy", "btnSell", "btnDeposit", "btnWithdraw", "btnBorrow", "btnPayDebts", "btnClearBoxes"},
                       Sub(control) Assert.True(Ctl(control).Visible))
        Next
    End Sub

    <Fact>
    Public Sub Bust_HalvesCash_TakesAllCandy_AndTakesNoDay()
        Begin()
        For visits = 1 To 2000
            ' A new name is entered before the days run out, so the month never ends during the
            ' search. Each name differs, so each one restarts the game.
            If CInt(Ctl("lblDaysLeft").Text) < 2 Then Fill("txtName", "Ann" & visits)
            ' Mints are bought whenever none are held, so a bust is checked against nonzero
            ' holdings.
            If Ctl("lblMints").Text = "0" Then Buy("2", "0", "0")
            Dim cash = Money("lblCash")
            Dim days = Ctl("lblDaysLeft").Text
            If Press("btnClassroom").ContainsKey("Busted!") Then
                ' The comparison is exact, on the values parsed from the labels.
                Assert.Equal(cash / 2, Money("lblCash"))
                Assert.Equal({"0", "0", "0"}, Texts(held))
                Assert.Equal(days, Ctl("lblDaysLeft").Text)
                Return
            End If
        Next
        Assert.Fail("no bust in 2000 visits")
    End Sub

    <Fact>
    Public Sub EndOfMonth_AtEachLocation_ShowsCashPlusBank_AndResetsTheMonth_OnTheLabelsToo()
        For Each location In locations
            ' Each location's name differs from the last, so entering it restarts the game.
            Fill("txtName", location)
            Visit(location)
            Fill("txtDeposit", "100")
            Press("btnDeposit")
            ' From 31 days, the first visit and these thirty bring days left to 0, so the press
            ' below ends the month.
            For day = 1 To 30
                Visit(location)
            Next
            ' One mint is held at the month's end, which the reset must then take away.
            Buy("1", "0", "0")
            ' For example, cash of $850.00 and a bank balance of $103.00 give "You raised a total
            ' of $953.00.".
            Dim total = Money("lblCash") + Money("lblBankBalance")
            Dim shown = Press(location)
            Assert.EndsWith("You raised a total of " & total.ToString("c", en) & ".", shown("Time's Up!"))
            Assert.Equal(0D, Money("lblCash"))
            Assert.Equal({"$0.00", "0", "0", "0"}, Texts({"lblBankBalance"}.Concat(held).ToArray()))
            Fill("txtSellMints", "1")
            ' Selling the mint bought before the month ended is refused, because holdings were
            ' reset to 0.
            Assert.True(Press("btnSell").ContainsKey("It would be nice, but..."))
            Visit(location)
            Assert.InRange(CInt(Ctl("lblDaysLeft").Text), 29, 30)
        Next
    End Sub

    <Fact>
    Public Sub Buy_PaysCountTimesPrice_ForEachCandy()
        Begin()
        Dim cash = Money("lblCash")
        Buy("2", "1", "1")
        ' For example, prices of $20, $100 and $300 leave 1000 − 40 − 100 − 300 = $560.
        Assert.Equal(cash - 2 * Money("lblMintPrice") - Money("lblChocolatePrice") - Money("lblGumPrice"), Money("lblCash"))
        Assert.Equal({"2", "1", "1"}, Texts(held))
        Assert.Equal({"0", "0", "0"}, Texts(buyBoxes))
    End Sub

    <Fact>
    Public Sub Buy_OfAnyCandyOrOfAllTogetherCostingMoreThanTheCash_IsRefused_AndBuysNothing()
        Begin()
        ' Int floors the count. For example, at $12.50 a mint, 80 mints cost exactly $1,000, so
        ' adding one gum pushes an order over the cash that each part alone fits.
        Dim mostMints = CStr(Int(1000D / Money("lblMintPrice")))
        For Each order In {({"1000", "1", "1"}), ({"1", "1000", "1"}), ({"1", "1", "1000"}), ({mostMints, "0", "1"})}
            Fill(buyBoxes, order)
            ' A refused order must also clear the buy boxes, as checked below.
            Assert.True(Press("btnBuy").ContainsKey("No Candy on Credit"))
            Assert.Equal("$1,000.00", Ctl("lblCash").Text)
            Assert.Equal({"0", "0", "0"}, Texts(held))
            Assert.Equal({"0", "0", "0"}, Texts(buyBoxes))
        Next
    End Sub

    <Fact>
    Public Sub Sell_PaysCountTimesPrice_AndLowersHoldings()
        Begin()
        Buy("2", "2", "1")
        Dim cash = Money("lblCash")
        Fill(sellBoxes, "1", "2", "1")
        Press("btnSell")
        Assert.Equal(cash + Money("lblSellMintPrice") + 2 * Money("lblSellChocolatePrice") + Money("lblSellGumPrice"), Money("lblCash"))
        ' Holdings of 2, 2, 1 minus sales of 1, 2, 1 leave 1, 0, 0.
        Assert.Equal({"1", "0", "0"}, Texts(held))
        Assert.Equal({"0", "0", "0"}, Texts(sellBoxes))
    End Sub

    <Fact>
    Public Sub Sell_OfMoreThanIsHeld_IsRefused_AndSellsNothing()
        Begin()
        Buy("1", "1", "1")
        Dim cash = Ctl("lblCash").Text
        For Each box In sellBoxes
            ' Each pass refills all three boxes with 1 and then puts 2 in one, so exactly one
            ' candy is oversold per pass.
            Fill(sellBoxes, "1", "1", "1")
            Fill(box, "2")
            Assert.True(Press("btnSell").ContainsKey("It would be nice, but..."))
            Assert.Equal(cash, Ctl("lblCash").Text)
            Assert.Equal({"1", "1", "1"}, Texts(held))
            Assert.Equal({"0", "0", "0"}, Texts(sellBoxes))
        Next
    End Sub

    <Fact>
    Public Sub MaxBuy_FillsTheMostTheCashBuys()
        Begin()
        For Each candy In {("btnMaxMints", "txtBuyMints", "lblMintPrice"), ("btnMaxChocolate", "txtBuyChocolates", "lblChocolatePrice"), ("btnMaxGum", "txtBuyGum", "lblGumPrice")}
            Press(candy.Item1)
            Dim price = Money(candy.Item3)
            ' The cash left must lie between 0 and one price. For example, at $30 a mint, 33 mints
            ' cost $990 and leave $10.
            Assert.InRange(1000D - CInt(Ctl(candy.Item2).Text) * price, 0D, price)
            ' The price label itself is overwritten, so the count must come from the label: $1,000
            ' / $200 = 5.
            Fill(candy.Item3, "$200.00")
            Press(candy.Item1)
            Assert.Equal("5", Ctl(candy.Item2).Text)
        Next
    End Sub

    <Fact>
    Public Sub MaxSell_FillsAllThatIsHeld_AlsoAfterARefusedBuy()
        Begin()
        ' The top prices in the ranges make 3, 2, 1 cost 3 × 34.98 + 2 × 239.98 + 449.98 =
        ' $1,034.88. Borrowing ensures the cash covers that.
        Fill("txtBorrow", "1000")
        Press("btnBorrow")
        Buy("3", "2", "1")
        ' This order is refused, and the max-sell buttons must still fill in the counts held.
        Buy("0", "0", "1000")
        Press("btnSellMaxMints")
        Press("btnSellMaxChoc")
        Press("btnSellMaxGum")
        Assert.Equal({"3", "2", "1"}, Texts(sellBoxes))
    End Sub

    <Fact>
    Public Sub ClearBoxes_ZeroesAllNineBoxes()
        Begin()
        For Each box In nineBoxes
            Fill(box, "7")
        Next
        Press("btnClearBoxes")
        Assert.All(Texts(nineBoxes), Sub(box) Assert.Equal("0", box))
    End Sub

    <Fact>
    Public Sub Deposit_MovesCashToTheBank()
        Begin()
        Fill("txtDeposit", "100")
        Press("btnDeposit")
        Assert.Equal(900D, Money("lblCash"))
        Assert.Equal(100D, Money("lblBankBalance"))
        Assert.Equal("0", Ctl("txtDeposit").Text)
    End Sub

    <Fact>
    Public Sub EntryBoxes_Empty_NotANumber_OrOverTheMoney_AreRefused()
        Begin()
        ' Each tuple holds a box, its button, the text entered and the caption of the refusal.
        ' "1000.01" is one cent over the starting cash, and "1" is more than the empty bank holds.
        For Each refusal In {("txtBuyChocolates", "btnBuy", "x", "This isn't tough."), ("txtSellGum", "btnSell", "", "This isn't tough."),
                             ("txtDeposit", "btnDeposit", "", "This isn't tough."), ("txtDeposit", "btnDeposit", "x", "This isn't tough."), ("txtDeposit", "btnDeposit", "1000.01", "Stop Playin'"),
                             ("txtWithdraw", "btnWithdraw", "", "This isn't tough."), ("txtWithdraw", "btnWithdraw", "x", "This isn't tough."), ("txtWithdraw", "btnWithdraw", "1", "Stop Playin'"),
                             ("txtBorrow", "btnBorrow", "", "This isn't tough."), ("txtBorrow", "btnBorrow", "x", "This isn't tough.")}
            Fill(refusal.Item1, refusal.Item3)
            Assert.True(Press(refusal.Item2).ContainsKey(refusal.Item4), refusal.Item2 & " """ & refusal.Item3 & """")
            ' A refused entry must leave cash, bank and debt as they were.
            Assert.Equal({"$1,000.00", "$0.00", "$1,000.00"}, Texts("lblCash", "lblBankBalance", "lblDebt"))
        Next
    End Sub

    <Fact>
    Public Sub Withdraw_PaysTheAmountBackWithInterestForTheDaysSinceTheDeposit_AndShowsThatInterest()
        Begin()
        ' The deposit comes after this visit and is followed by two more, so interest covers two
        ' days.
        Visit()
        Fill("txtDeposit", "100")
        Press("btnDeposit")
        Visit()
        Visit()
        Dim cash = Money("lblCash")
        ' Interest is amount × days × rate / 100, using the rate shown after the last visit. For
        ' example, 50 × 2 × 2.05 / 100 gives $2.05.
        Dim interest = 50 * 2 * Money("lblInterestRate") / 100
        Fill("txtWithdraw", "50")
        Assert.Equal("You have earned " & interest.ToString("c", en) & " in interest", Press("btnWithdraw")("Interest"))
        Assert.Equal(cash + 50 + interest, Money("lblCash"))
        ' The interest goes to cash, while the balance drops only by the amount withdrawn.
        Assert.Equal(50D, Money("lblBankBalance"))
    End Sub

    <Fact>
    Public Sub Borrow_AddsTheAmountToCash_AndTheAmountPlusOneChargeToDebt()
        Begin()
        ' The rate is read before borrowing. For example, 2.05% and $200 borrowed give a debt of
        ' 1000 + 200 + 4.10 = $1,204.10.
        Dim rate = Money("lblInterestRate") / 100
        Fill("txtBorrow", "200")
        Press("btnBorrow")
        Assert.Equal(1200D, Money("lblCash"))
        Assert.Equal(1000D + 200 + 200 * rate, Money("lblDebt"))
    End Sub

    <Fact>
    Public Sub PayDebts_PaysTheWholeDebtFromCash_ThenHasNoDebt()
        Begin()
        ' The starting $1,000 of cash exactly covers the starting $1,000 of debt.
        Assert.True(Press("btnPayDebts").ContainsKey("Doesn't that feel good?"))
        Assert.Equal(0D, Money("lblCash"))
        Assert.Equal(0D, Money("lblDebt"))
        ' With no debt left, a second press shows exactly one box, and this is its text.
        Assert.Equal("You have no debt.", Press("btnPayDebts").Values.Single())
    End Sub

End Class
