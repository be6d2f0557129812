Imports casesimulator

''' <summary>Live case prices, fetched on thread1 at start while the main window's own Dialog1 shows the progress.</summary>
Public Class PriceTests
    ''' <summary>
    ''' Each row pairs the name of a price property on the main form with the text that property
    ''' holds when no market lists the container. There are 23 rows, and the prices are compared as
    ''' strings, so the expected text must match exactly, two decimals included.
    ''' </summary>
    Private Shared ReadOnly offline As String(,) = {
        {"priceshadow", "1.00"}, {"pricefalchion", "0.07"}, {"pricechroma2", "0.06"}, {"pricego1", "3.98"},
        {"pricego2", "0.63"}, {"pricego3", "0.20"}, {"priceesports1", "4.69"}, {"priceesports2", "0.13"},
        {"priceesports3", "0.11"}, {"pricehuntsman", "0.49"}, {"pricebravo", "6.17"}, {"pricebreakout", "0.03"},
        {"pricephoenix", "0.04"}, {"pricevanguard", "0.12"}, {"pricewinter", "0.85"}, {"pricechroma", "0.03"},
        {"pricepackage1", "5.60"}, {"pricepackage2", "26.19"}, {"pricepackage3", "2.30"}, {"pricepackage4", "2.20"},
        {"pricepackage5", "2.30"}, {"pricepackage6", "9.68"}, {"pricepackage7", "2.61"}}

    <Fact>
    Public Sub ListedContainersTakeTheMarketPriceAndTheOthersTheirOfflinePrice()
        Game(Sub()
                 ' Market lines are "name, tab, price, line feed". The two listed entries are
                 ' expected to replace rows 0 (priceshadow) and 18 (pricepackage3), so
                 ' pricepackage3 goes from 2.30 to 3.10.
                 Dim market = OpenMarket("Shadow Case" & vbTab & "1.25" & vbLf & "ESL One Cologne 2015 Dust II Souvenir Package" & vbTab & "3.10" & vbLf)
                 Try
                     Dim main = Start()
                         For i = 0 To offline.GetUpperBound(0)
                         Dim expected = If(i = 0, "1.25", If(i = 18, "3.10", offline(i, 1)))
                         ' CallByName reads the property late-bound by the row's name, so a row
                         ' whose name is not a property of the form fails here.
                         Assert.Equal(expected, CallByName(main, offline(i, 0), CallType.Get))
                     Next
                 Finally
                     ' Sits in Finally so the market opened above is stopped even when an
                     ' assertion throws.
                     market.Stop()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub WithNoMarketEveryContainerKeepsItsOfflinePrice()
        Game(Sub()
                 ' Dialog1 is taken before Start, since it is the dialog that shows the fetch
                 ' progress.
                 Dim dialog = Forms.Dialog1
                 Dim main = Start()
                 ' 23 equals the number of rows in the offline table.
                 Assert.Equal(23, dialog.ProgressBar1.Value)
                 For i = 0 To offline.GetUpperBound(0)
                     Assert.Equal(offline(i, 1), CallByName(main, offline(i, 0), CallType.Get))
                 Next
             End Sub)
    End Sub
End Class
