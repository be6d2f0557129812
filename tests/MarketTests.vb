Imports System.Globalization
Imports System.Threading
Imports casesimulator

''' <summary>The marketplace, market activity and add funds.</summary>
Public Class MarketTests
    ''' <summary>
    ''' Matching on name plus " - " keeps "Shadow Case" from selecting the "Shadow Case Key" row. If
    ''' no row matches, FindIndex gives -1, which leaves nothing selected.
    ''' </summary>
    Private Shared Sub Buy(market As marketplace, item As String, quantity As String)
        market.ListBox1.SelectedIndex = market.ListBox1.Items.Cast(Of String).ToList().FindIndex(Function(row) row.StartsWith(item & " - "))
        market.ComboBox1.SelectedItem = quantity
        market.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub BuyingTwoCasesAndAKeyTakesTheirPriceAndRaisesTheCounts()
        Game(Sub()
                 ' Under a culture that writes decimals with a comma, the wallet text is compared
                 ' with FormatNumber on the same thread, so the checks hold in any culture.
                 Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                 Settings.points = 10
                 Dim main = Start()
                 Raise(main.PictureBox83)
                 Dim market = Forms.marketplace
                 Assert.Equal(FormatNumber(10, 2), market.gopoints.Text)
                 Buy(market, "Shadow Case", "2")
                 Buy(market, "Shadow Case Key", "1")
                 ' With no market reachable, two cases at 1.00 and a key at 2.49 are expected. The
                 ' comparison uses 6 decimal places to allow for Double rounding.
                 Assert.Equal(10 - 2 * 1.0 - 2.49, Settings.points, 6)
                 Assert.Equal(2, Settings.shadowcases)
                 Assert.Equal("2", main.Label48.Text)
                 Assert.Equal(1, Settings.shadowkey)
                 Assert.Equal("1", main.Label73.Text)
                 Assert.Equal(FormatNumber(Settings.points, 2), market.gopoints.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TooFewPointsOrAPriceStillLoadingSellsNothing()
        Game(Sub()
                 ' One point cannot pay for two cases.
                 Settings.points = 1
                 Dim main = Start()
                 Raise(main.PictureBox83)
                 Dim messages = Answer()
                 Buy(Forms.marketplace, "Shadow Case", "2")
                 ' Clearing the shadow price makes the next buy refuse with the loading message,
                 ' even though 1 point would cover one case.
                 main.priceshadow = Nothing
                 Buy(Forms.marketplace, "Shadow Case", "1")
                 Assert.Equal(2, messages.Count)
                 Assert.StartsWith("Insufficient funds!", messages(0))
                 Assert.StartsWith("Market prices are still loading.", messages(1))
                 ' Neither refusal may change the points, the case count or its label.
                 Assert.Equal(1.0, Settings.points)
                 Assert.Equal(0, Settings.shadowcases)
                 Assert.Equal("0", main.Label48.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AddingTwentyMovesItFromTheBankWithAStatementThatMarketActivityLists()
        Game(Sub()
                 Dim main = Start()
                 ' PictureBox83 opens the marketplace, Button2 opens market activity, and its
                 ' Button1 opens add funds.
                 Raise(main.PictureBox83)
                 Forms.marketplace.Button2.PerformClick()
                 Dim activity = Forms.marketactivity
                 Assert.Equal("500", activity.moneybalance.Text)
                 activity.Button1.PerformClick()
                 ' The confirm box is answered Yes, so adding 20 goes through.
                 Dim messages = Answer(DialogResult.Yes)
                 Forms.addfunds.Button4.PerformClick()
                 Assert.Equal({"Are you sure you want to add 20?"}, messages)
                 Assert.Equal(480.0, Settings.bankbalance)
                 Assert.Equal(20.0, Settings.points)
                 Assert.Equal("480", activity.moneybalance.Text)
                 Assert.Equal(FormatNumber(20, 2), Forms.marketplace.gopoints.Text)
                 Assert.StartsWith("Payment of $20.00 TO ", Settings.statements(0))
                 ' OnActivated is raised by hand, so the list refills from the statements as it
                 ' does when the window gains focus.
                 Raise(activity, "OnActivated")
                 Assert.Equal({Settings.statements(0)}, activity.ListBox1.Items.Cast(Of String))
             End Sub)
    End Sub

    <Fact>
    Public Sub AddFundsRefusesTooLittleAndEndsTheGameAtZero()
        Game(Sub()
                 ' A balance of 10 is below the 20 on offer, so Button4 is refused and the balance
                 ' stays.
                 Settings.bankbalance = 10
                 Settings.gocase1 = 3
                 Settings.inventory.Add("cache_5,Factory New")
                 Dim main = Start()
                 Dim messages = Answer(DialogResult.Yes)
                 Forms.addfunds.Show()
                 Forms.addfunds.Button4.PerformClick()
                 Assert.Equal("Unable to complete transaction due to insufficient funds.", messages.Last())
                 Assert.Equal(10.0, Settings.bankbalance)

                 ' Button2 then ends the game. Bank, points, containers and inventory go back to
                 ' their defaults, and the main window is hidden.
                 Forms.addfunds.Button2.PerformClick()
                 Assert.Equal("You're broke! Game over. Restart game and play again!", messages.Last())
                 Assert.Equal(500.0, Settings.bankbalance)
                 Assert.Equal(0.0, Settings.points)
                 Assert.Equal(0, Settings.gocase1)
                 Assert.Empty(Settings.inventory)
                 Assert.False(main.Visible)
             End Sub)
    End Sub
End Class
