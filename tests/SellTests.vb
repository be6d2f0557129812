Imports System.Globalization
Imports System.Threading
Imports casesimulator

''' <summary>Selling a gun by clicking its inventory tile.</summary>
Public Class SellTests
    Private Shared Function TwoItems() As Form1
        ' Entries are "name,wear". They are added before Start, and tile 0 is cache_5, as the
        ' tests assert.
        Settings.inventory.Add("cache_5,Factory New")
        Settings.inventory.Add("mirage_3,Well-Worn")
        Return Start()
    End Function

    <Fact>
    Public Sub SellingATileBanksItsPriceAndRemovesOnlyThatItem()
        Game(Sub()
                 Dim main = TwoItems()
                 Dim messages = Answer(DialogResult.Yes)
                 Raise(main.inventorypanel.Controls(0))
                 ' The starting balance is 500, as AnsweringNoKeepsEverything asserts, so the sale
                 ' price is the rise above it. For example, 503.5 gives 3.5.
                 Dim price = Settings.bankbalance - 500
                 Assert.True(price > 0)
                 ' Formatted with the invariant culture and "0.00", so 3.5 gives "3.50", the text
                 ' used in the prompt and the statement.
                 Dim shown = price.ToString("0.00", CultureInfo.InvariantCulture)
                 Assert.Equal({"Sell cache_5 (Factory New) for $" & shown & "?"}, messages)
                 Assert.Equal({"Sold cache_5 (Factory New) for $" & shown}, Settings.statements.Cast(Of String))
                 ' The sold entry must leave all three places: the settings list, ListBox1 and the
                 ' tiles, which are named without the wear.
                 Assert.Equal({"mirage_3,Well-Worn"}, Settings.inventory.Cast(Of String))
                 Assert.Equal({"mirage_3,Well-Worn"}, main.ListBox1.Items.Cast(Of String))
                 Assert.Equal({"mirage_3"}, main.inventorypanel.Controls.Cast(Of Control).Select(Function(tile) tile.Name))
                 ' The market window's balance label must show the new balance as Double.ToString
                 ' gives it.
                 Assert.Equal(Settings.bankbalance.ToString(), Forms.marketactivity.moneybalance.Text)
                 ' Reloading the inventory from Settings still yields one tile, so the sale is not
                 ' undone and the tiles are not duplicated.
                 main.loadinv()
                 Assert.Equal(1, main.inventorypanel.Controls.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub NewPlayersSaleIsStillThereWhenTheSavedGameIsReadAgain()
        Game(Sub()
                 ' A new player's saved game as Mono writes it on the first run: both lists, still at
                 ' their defaults (as the read below finds them), are saved as empty values. The program
                 ' starts by reading it.
                 For Each list In {"inventory", "statements"}
                     Settings.PropertyValues(list).SerializedValue = Nothing
                     Assert.Empty(Settings(list))
                 Next
                 ' Save then Reload, so the game starts from the stored state rather than the
                 ' in-memory defaults.
                 Settings.Save()
                 Settings.Reload()
                 Dim main = TwoItems()
                 Answer(DialogResult.Yes)
                 Raise(main.inventorypanel.Controls(0))
                 ' Reload re-reads persisted values and nothing saves after the sale here, so
                 ' these checks pass only if selling saved both lists itself.
                 Settings.Reload()
                 Assert.Equal({"mirage_3,Well-Worn"}, Settings.inventory.Cast(Of String))
                 Assert.StartsWith("Sold cache_5 (Factory New) for $", Settings.statements.Cast(Of String).Single())
             End Sub)
    End Sub

    <Fact>
    Public Sub AnsweringNoKeepsEverything()
        Game(Sub()
                 Dim main = TwoItems()
                 Dim messages = Answer(DialogResult.No)
                 ' Tile 1 is mirage_3. Answering No leaves exactly one message, the question, and
                 ' changes nothing.
                 Raise(main.inventorypanel.Controls(1))
                 Assert.Single(messages)
                 Assert.Equal(500.0, Settings.bankbalance)
                 Assert.Empty(Settings.statements)
                 Assert.Equal(2, Settings.inventory.Count)
                 Assert.Equal(2, main.ListBox1.Items.Count)
                 Assert.Equal(2, main.inventorypanel.Controls.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub ListedItemSellsAtTheMarketPriceUnderAnyCulture()
        Game(Sub()
                 ' de-DE uses a comma as its decimal separator. The point-separated market price
                 ' must still read as 3.5, giving 503.5, and the statement must still print
                 ' "3.50".
                 Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                 ' A listed item is matched by "name (wear)".
                 Dim market = OpenMarket("cache_5 (Factory New)" & vbTab & "3.50" & vbLf)
                 Try
                     Dim main = TwoItems()
                     Answer(DialogResult.Yes)
                     Raise(main.inventorypanel.Controls(0))
                     Assert.Equal(503.5, Settings.bankbalance)
                     Assert.Equal("Sold cache_5 (Factory New) for $3.50", Settings.statements(0))
                 Finally
                     market.Stop()
                 End Try
             End Sub)
    End Sub
End Class
