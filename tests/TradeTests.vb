Imports casesimulator

''' <summary>The trade-up contract and its sheet.</summary>
Public Class TradeTests
    ''' <summary>Starts the game with these inventory entries and opens the trade contract from Form1.</summary>
    Private Shared Function OpenContract(ParamArray entries() As String) As tradecontract
        ' Entries are added before Start so the contract's tiles are built from them.
        For Each entry In entries
            Settings.inventory.Add(entry)
        Next
        Dim main = Start()
        main.Button22.PerformClick()
        Return Forms.tradecontract
    End Function

    ''' <summary>Clicks the first tile named name among the inventory tiles of the contract.</summary>
    Private Shared Sub Choose(contract As tradecontract, name As String)
        ' First throws when no tile has the name. A chosen tile leaves Panel1, so repeated calls
        ' take successive tiles.
        Raise(contract.Panel1.Controls.Cast(Of Control).First(Function(tile) tile.Name = name))
    End Sub

    <Fact>
    Public Sub TenItemsOfOneGradeTradeUpForTheNextGrade()
        Game(Sub()
                 ' Ten cache_2 plus one mirage_3 give 11 tiles. The first tile's Tag starts with
                 ' its grade, "industrial".
                 Dim contract = OpenContract(Enumerable.Repeat("cache_2,Field-Tested", 10).Concat({"mirage_3,Well-Worn"}).ToArray())
                 Assert.Equal(11, contract.Panel1.Controls.Count)
                 Assert.StartsWith("industrial,", contract.Panel1.Controls(0).Tag)
                 For item = 1 To 10
                     Choose(contract, "cache_2")
                 Next
                 Assert.Equal(10, contract.Panel2.Controls.Count)
                 ' Ten industrial items select the next grade's box.
                 Assert.True(contract.milspec.Checked)
                 ' The tick comes before the submit click, since Button19 stays off until a tick
                 ' sees ten items (see the StatTrak refusal test).
                 Raise(contract.Timer1, "OnTick")
                 contract.Button19.PerformClick()
                 Assert.True(Settings.industrial_contract)
                 Dim reward As String = Settings.tradecontractloot
                 ' The number after "cache_" identifies the reward. For "cache_9,Minimal Wear",
                 ' Split gives "cache_9" and Substring gives 9, which must lie in 7 to 11.
                 Dim number As Integer = CInt(reward.Split(","c)(0).Substring("cache_".Length))
                 Assert.InRange(number, 7, 11)

                 Dim sheet = Forms.tradesheet
                 ' A left mouse-down at (10, 10) on PictureBox2 comes before Button19 on the
                 ' sheet. xp is read before the click so its rise can be measured.
                 Raise(sheet.PictureBox2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                 Dim xp As Integer = Forms.Form1.xp
                 sheet.Button19.PerformClick()
                 ' The ten traded entries are gone, mirage_3 stays, and the reward is appended
                 ' last.
                 Assert.Equal({"mirage_3,Well-Worn", reward}, Settings.inventory.Cast(Of String))
                 Raise(sheet.Timer1, "OnTick")
                 ' Two ticks are needed before craftedwep shows the reward.
                 Raise(sheet.Timer1, "OnTick")
                 Assert.Equal(reward.Split(","c)(0), sheet.craftedwep.Image.Tag)
                 Assert.Equal(xp + 15, Forms.Form1.xp)
                 ' Button1 must clear the contract flag and the stored reward.
                 sheet.Button1.PerformClick()
                 Assert.False(Settings.industrial_contract)
                 Assert.Null(Settings.tradecontractloot)
                 Assert.Equal(2, Forms.Form1.ListBox1.Items.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub ContractOfTwoCollectionsRewardsFromEither()
        Game(Sub()
                 Dim contract = OpenContract(Enumerable.Repeat("mirage_3,Field-Tested", 5).Concat(Enumerable.Repeat("dust2_3,Field-Tested", 5)).ToArray())
                 For item = 1 To 5
                     ' Alternating the picks puts mirage_ first and dust2_ second in
                     ' tradeListBox2, in the order first chosen.
                     Choose(contract, "mirage_3")
                     Choose(contract, "dust2_3")
                 Next
                 Assert.Equal({"mirage_", "dust2_"}, contract.tradeListBox2.Items.Cast(Of String))
                 Dim collections As New HashSet(Of String)
                 ' The reward is random, so the contract is resubmitted up to 60 times. The loop
                 ' stops as soon as both collections, read as the text before the first
                 ' underscore, have appeared.
                 For roll = 1 To 60
                     Raise(contract.Timer1, "OnTick")
                     contract.Button19.PerformClick()
                     collections.Add(Settings.tradecontractloot.Split("_"c)(0))
                     If collections.Count = 2 Then Exit For
                 Next
                 ' Sorted because a HashSet has no defined order.
                 Assert.Equal({"dust2", "mirage"}, collections.OrderBy(Function(name) name))
             End Sub)
    End Sub

    <Fact>
    Public Sub StatTrakItemIsRefusedByAPlainContractAndSubmitWaitsForTen()
        Game(Sub()
                 Dim contract = OpenContract(Enumerable.Repeat("cache_2,Field-Tested", 9).Concat({"stattrak_cache_2,Field-Tested"}).ToArray())
                 For item = 1 To 9
                     Choose(contract, "cache_2")
                 Next
                 ' The StatTrak pick is refused. It stays in Panel1 as the only tile, and Panel2
                 ' keeps nine.
                 Choose(contract, "stattrak_cache_2")
                 Assert.Equal(9, contract.Panel2.Controls.Count)
                 Assert.Equal("stattrak_cache_2", contract.Panel1.Controls(0).Name)
                 Raise(contract.Timer1, "OnTick")
                 ' After a tick with nine items, submit stays disabled.
                 Assert.False(contract.Button19.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub StatTrakContractGivesAStatTrakRewardOfItsCollectionAndItsXp()
        Game(Sub()
                 Dim contract = OpenContract(Enumerable.Repeat("stattrakphoenix_1,Minimal Wear", 10).ToArray())
                 For item = 1 To 10
                     Choose(contract, "stattrakphoenix_1")
                 Next
                 ' Ten StatTrak items of this grade check both restricted and CheckBox4. And
                 ' evaluates both sides.
                 Assert.True(contract.restricted.Checked And contract.CheckBox4.Checked)
                 Raise(contract.Timer1, "OnTick")
                 contract.Button19.PerformClick()
                 Dim reward As String = Settings.tradecontractloot.Split(","c)(0)
                 ' The number after "stattrakphoenix_" must lie in 5 to 8, and the sheet must show
                 ' that same name.
                 Assert.InRange(CInt(reward.Substring("stattrakphoenix_".Length)), 5, 8)
                 Dim sheet = Forms.tradesheet
                 Raise(sheet.PictureBox2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                 Dim xp As Integer = Forms.Form1.xp
                 sheet.Button19.PerformClick()
                 Raise(sheet.Timer1, "OnTick")
                 Raise(sheet.Timer1, "OnTick")
                 Assert.Equal(reward, sheet.craftedwep.Image.Tag)
                 ' This contract adds 60 XP, where the industrial one adds 15.
                 Assert.Equal(xp + 60, Forms.Form1.xp)
             End Sub)
    End Sub

    <Fact>
    Public Sub StatTrakTrainMilSpecContractGivesItsRestrictedItem()
        Game(Sub()
                 Dim contract = OpenContract(Enumerable.Repeat("stattrak_train_13,Field-Tested", 10).ToArray())
                 For item = 1 To 10
                     Choose(contract, "stattrak_train_13")
                 Next
                 Assert.True(contract.restricted.Checked)
                 Raise(contract.Timer1, "OnTick")
                 contract.Button19.PerformClick()
                 ' From stattrak_train_13 the only expected reward is stattrak_train_15.
                 Assert.StartsWith("stattrak_train_15,", Settings.tradecontractloot)
             End Sub)
    End Sub
End Class
