Imports System.Globalization

''' <summary>
''' Sells every container at its market price from Form1's price fields and every key at the one
''' key price. The wallet (gopoints) pays for them. Borderless, dragged by its background and
''' closed through the "X" label.
''' </summary>
Public NotInheritable Class marketplace
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Const keyprice As String = "2.49"

    ''' <summary>
    ''' One row per item: the name shown, the setting that counts it, the Form1 price field (Nothing
    ''' for a key, which sells at keyprice) and the Form1 label that shows the count.
    ''' </summary>
    Private ReadOnly items As String(,) = {
        {"Shadow Case", "shadowcases", "priceshadow", "Label48"},
        {"Falchion Case", "falchioncase", "pricefalchion", "Label53"},
        {"Chroma 2 Case", "chroma2case", "pricechroma2", "Label51"},
        {"Chroma Case", "chromacase", "pricechroma", "Label45"},
        {"CS:GO Weapon Case", "gocase1", "pricego1", "Label13"},
        {"CS:GO Weapon Case 2", "gocase2", "pricego2", "Label14"},
        {"CS:GO Weapon Case 3", "gocase3", "pricego3", "Label15"},
        {"eSports 2013 Case", "esports2013", "priceesports1", "Label10"},
        {"eSports 2013 Winter Case", "esportswinter", "priceesports2", "Label11"},
        {"eSports 2014 Summer Case", "esports2014", "priceesports3", "Label12"},
        {"Huntsman Weapon Case", "huntsmancase", "pricehuntsman", "Label16"},
        {"Operation Bravo Case", "bravocase", "pricebravo", "Label20"},
        {"Operation Breakout Weapon Case", "breakoutcase", "pricebreakout", "Label19"},
        {"Operation Phoenix Weapon Case", "phoenixcase", "pricephoenix", "Label17"},
        {"Operation Vanguard Weapon Case", "vanguardcase", "pricevanguard", "vanguardcaseamount"},
        {"Winter Offensive Weapon Case", "wintercase", "pricewinter", "Label18"},
        {"ESL One Cologne 2015 Cache Souvenir Package", "packagecache", "pricepackage1", "Label59"},
        {"ESL One Cologne 2015 Cobblestone Souvenir Package", "packagecobble", "pricepackage2", "Label61"},
        {"ESL One Cologne 2015 Dust II Souvenir Package", "packagedust2", "pricepackage3", "Label63"},
        {"ESL One Cologne 2015 Inferno Souvenir Package", "packageinferno", "pricepackage4", "Label65"},
        {"ESL One Cologne 2015 Mirage Souvenir Package", "packagemirage", "pricepackage5", "Label67"},
        {"ESL One Cologne 2015 Overpass Souvenir Package", "packageoverpass", "pricepackage6", "Label69"},
        {"ESL One Cologne 2015 Train Souvenir Package", "packagetrain", "pricepackage7", "Label71"},
        {"eSports Key", "esportskey", Nothing, "Label4"},
        {"Operation Breakout Key", "breakoutkey", Nothing, "Label5"},
        {"CS:GO Case Key", "gokey", Nothing, "Label6"},
        {"Huntsman Case Key", "huntsmankey", Nothing, "Label7"},
        {"Operation Phoenix Case Key", "phoenixkey", Nothing, "Label8"},
        {"Winter Offensive Case Key", "winterkey", Nothing, "Label9"},
        {"Operation Vanguard Case Key", "vanguardkey", Nothing, "Label44"},
        {"Chroma Case Key", "chromakey", Nothing, "Label2"},
        {"Chroma 2 Case Key", "chroma2key", Nothing, "Label55"},
        {"Falchion Case Key", "falchionkey", Nothing, "Label57"},
        {"Shadow Case Key", "shadowkey", Nothing, "Label73"}}

    Private Sub marketplace_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.drag = True
        Me.mousex = Cursor.Position.X - Me.Left
        Me.mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub marketplace_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Me.drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub marketplace_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Me.drag = False
    End Sub

    ''' <summary>
    ''' The price of row i as Form1 holds it, a string such as "0.07", or Nothing while the prices
    ''' are still loading.
    ''' </summary>
    Private Function itemprice(i As Integer)
        If items(i, 2) Is Nothing Then Return keyprice
        Return CallByName(Form1, items(i, 2), CallType.Get)
    End Function

    ''' <summary>
    ''' Lists the items again each time the window comes forward, so prices that finished loading
    ''' since the last look are shown.
    ''' </summary>
    Private Sub marketplace_Activated(sender As Object, e As EventArgs) Handles MyBase.Load, MyBase.Activated
        Dim selected As Integer = ListBox1.SelectedIndex
        ListBox1.Items.Clear()
        For i As Integer = 0 To items.GetUpperBound(0)
            Dim price = itemprice(i)
            ListBox1.Items.Add(items(i, 0) & " - " & If(price Is Nothing, "Loading...", "$" & price) & " (owned: " & My.Settings(items(i, 1)) & ")")
        Next
        ListBox1.SelectedIndex = Math.Max(selected, 0)
        If ComboBox1.SelectedIndex < 0 Then ComboBox1.SelectedIndex = 0
        gopoints.Text = FormatNumber(My.Settings.points, 2)
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Integer = ListBox1.SelectedIndex
        Dim price = itemprice(i)
        If price Is Nothing Then
            MsgBox("Market prices are still loading. Try again in a moment.", MsgBoxStyle.Exclamation, "GO Case Simulator")
            Exit Sub
        End If
        Dim quantity As Integer = ComboBox1.SelectedItem
        ' Prices come as "0.07" whatever the culture, so they are read with the invariant one.
        Dim total As Double = Double.Parse(price, CultureInfo.InvariantCulture) * quantity
        If My.Settings.points < total Then
            MsgBox("Insufficient funds! Add funds to your Steam Wallet in Market Activity.", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        My.Settings.points -= total
        My.Settings(items(i, 1)) += quantity
        My.Settings.Save()
        Form1.Controls.Find(items(i, 3), True)(0).Text = My.Settings(items(i, 1))
        Form1.purchasesound()
        Form1.updatesteamwallet()
        marketplace_Activated(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        marketactivity.Show()
    End Sub
End Class
