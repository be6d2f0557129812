' Sets up the main window of a case-opening game and holds helpers the rest of the form calls:
' market price lookup, sounds, window dragging and drop and XP tuning values. On load it restores
' saved settings into labels and progress bars, then starts a background thread that fetches each
' case's price. thecaseprices and getcaseprices share three fields: the caller sets zzzcasename
' and zzzcaseofflineprice, calls getcaseprices, then reads zzzcasefinalprice before the next case
' overwrites it. The worker thread reaches Dialog1 and the cursor only through BeginInvoke.
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json.Linq

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim keyselected As Boolean = False

    Dim caseselected As Boolean = False

    Dim deletegun As Boolean = False

    Dim gameover As Boolean = False

    Dim gunprice As Double = 0

    Dim RND As New Random

    Public Sub New()
        InitializeComponent()
    End Sub

    Sub updatesteamwallet()
        ' FormatNumber with 2 forces two decimal places, so a balance of 12.5 shows as 12.50.
        marketplace.gopoints.Text = FormatNumber(My.Settings.points, 2)
    End Sub

    Public Sub purchasesound()
        If My.Settings.mute = False Then
            ' Background returns at once, so the purchase sound overlaps whatever runs next.
            My.Computer.Audio.Play(My.Resources.itempurchased, AudioPlayMode.Background)
        End If
    End Sub

    Public Sub buttonclicksound()
        If My.Settings.mute = False Then
            ' WaitToComplete blocks the caller until the click sound ends, so the handler that
            ' called this pauses briefly before continuing.
            My.Computer.Audio.Play(My.Resources.buttonclick, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Runs on the price thread and always leaves a string in zzzcasefinalprice: the market's
    ''' lowest price with "$" removed, or zzzcaseofflineprice when the request, the status or the
    ''' reply shape fails.
    ''' </summary>
    Public Sub getcaseprices()
        BeginInvoke(Sub() Dialog1.Show())
        Dim req As HttpWebRequest = Nothing
        Dim response As HttpWebResponse = Nothing
        BeginInvoke(Sub() Cursor.Current = Cursors.WaitCursor)
        ' The name is percent-encoded for the query string, so "CS:GO Weapon Case" becomes
        ' "CS%3AGO%20Weapon%20Case".
        zzzcasemarketname = Uri.EscapeDataString(zzzcasename)
        Try
            req = WebRequest.Create(My.Settings.marketaddress + "/market/priceoverview/?currency=1&appid=730&market_hash_name=" + zzzcasemarketname)
            response = req.GetResponse()
            Dim sr As New StreamReader(response.GetResponseStream())
            Dim responseData As JObject = Nothing
            responseData = JObject.Parse(sr.ReadToEnd())
            ' Newtonsoft renders a JSON true as the string "True", so this matches a reply whose
            ' success field is true.
            If responseData("success").ToString = "True" Then
                ' A successful reply with three or fewer properties is treated as having no
                ' lowest_price, and the offline price is used instead.
                If responseData.Count <= 3 Then
                    zzzcasefinalprice = zzzcaseofflineprice
                Else
                    Dim price As String = responseData("lowest_price").ToString
                    ' The price stays a string; for example "$0.07" becomes "0.07".
                    zzzcasefinalprice = Replace(price, "$", "")
                End If
            Else
                zzzcasefinalprice = zzzcaseofflineprice
            End If
        Catch ex As System.Net.WebException
            zzzcasefinalprice = zzzcaseofflineprice
        Finally
            ' response is still Nothing when GetResponse threw, hence the check before closing.
            If Not response Is Nothing Then response.Close()
            BeginInvoke(Sub() Cursor.Current = Cursors.Default)
        End Try
    End Sub

    ''' <summary>
    ''' Body of thread1: for each of the 22 cases it sets the name and a fallback price, fetches,
    ''' copies the result into that case's own field and advances Dialog1's progress bar by one.
    ''' </summary>
    Public Sub thecaseprices()
        zzzcasename = "Shadow Case"
        zzzcaseofflineprice = "1.00"
        getcaseprices()
        ' This copy must come straight after the fetch, because the next case reuses
        ' zzzcasefinalprice.
        priceshadow = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Falchion Case"
        zzzcaseofflineprice = "0.07"
        getcaseprices()
        pricefalchion = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Chroma 2 Case"
        zzzcaseofflineprice = "0.06"
        getcaseprices()
        pricechroma2 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "CS:GO Weapon Case"
        zzzcaseofflineprice = "3.98"
        getcaseprices()
        pricego1 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "CS:GO Weapon Case 2"
        zzzcaseofflineprice = "0.63"
        getcaseprices()
        pricego2 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "CS:GO Weapon Case 3"
        zzzcaseofflineprice = "0.20"
        getcaseprices()
        pricego3 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "eSports 2013 Case"
        zzzcaseofflineprice = "4.69"
        getcaseprices()
        priceesports1 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "eSports 2013 Winter Case"
        zzzcaseofflineprice = "0.13"
        getcaseprices()
        priceesports2 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "eSports 2014 Summer Case"
        zzzcaseofflineprice = "0.11"
        getcaseprices()
        priceesports3 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Huntsman Weapon Case"
        zzzcaseofflineprice = "0.49"
        getcaseprices()
        pricehuntsman = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Operation Bravo Case"
        zzzcaseofflineprice = "6.17"
        getcaseprices()
        pricebravo = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Operation Breakout Weapon Case"
        zzzcaseofflineprice = "0.03"
        getcaseprices()
        pricebreakout = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Operation Phoenix Weapon Case"
        zzzcaseofflineprice = "0.04"
        getcaseprices()
        pricephoenix = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Operation Vanguard Weapon Case"
        zzzcaseofflineprice = "0.12"
        getcaseprices()
        pricevanguard = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Winter Offensive Weapon Case"
        zzzcaseofflineprice = "0.85"
        getcaseprices()
        pricewinter = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "Chroma Case"
        zzzcaseofflineprice = "0.03"
        getcaseprices()
        pricechroma = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Cache Souvenir Package"
        zzzcaseofflineprice = "5.60"
        getcaseprices()
        pricepackage1 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Cobblestone Souvenir Package"
        zzzcaseofflineprice = "26.19"
        getcaseprices()
        pricepackage2 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Dust II Souvenir Package"
        zzzcaseofflineprice = "2.30"
        getcaseprices()
        pricepackage3 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Inferno Souvenir Package"
        zzzcaseofflineprice = "2.20"
        getcaseprices()
        pricepackage4 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Mirage Souvenir Package"
        zzzcaseofflineprice = "2.30"
        getcaseprices()
        pricepackage5 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Overpass Souvenir Package"
        zzzcaseofflineprice = "9.68"
        getcaseprices()
        pricepackage6 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        zzzcasename = "ESL One Cologne 2015 Train Souvenir Package"
        zzzcaseofflineprice = "2.61"
        getcaseprices()
        pricepackage7 = zzzcasefinalprice
        BeginInvoke(Sub() Dialog1.ProgressBar1.Value += 1)
        ' BeginInvoke calls run in the order they were queued, so the dialog closes only after all
        ' 22 progress steps have been applied.
        BeginInvoke(Sub() Dialog1.Close())
    End Sub

    ''' <summary>
    ''' Besides the scroll sound, this counts one more opened case and saves it, and the count rises
    ''' even when sound is muted.
    ''' </summary>
    Sub PlayBackgroundSoundFile()
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.scroll1111, AudioPlayMode.Background)
        End If
        My.Settings.numberofcases += 1
        Options.Label23.Text = My.Settings.numberofcases
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Drop tuning values; the thresholds rise from 2 to 1000, and the last equals
    ''' overallchancedrop, which Load shows in debugchance.
    ''' </summary>
    Private overallchancedrop As Integer = 1000
    Private knifedrop As Integer = 2
    Private covertdrop As Integer = 40
    Private classifieddrop As Integer = 70
    Private restricted As Integer = 120
    Private dropmilspec As Integer = 400
    Private dropindustrial As Integer = 600
    Private dropconsumer As Integer = 1000
    Private trakget As Integer = 20
    Private traknot As Integer = 350

    ''' <summary>
    ''' These XP fields have no As clause, so they are typed Object and hold boxed numbers.
    ''' </summary>
    Public xprate = 1
    Public consumerxp = 5
    Public industrialxp = 10
    Public bluexp = 15
    Public purplexp = 35
    Public pinkxp = 45
    Public redxp = 60
    Public knifexp = 300
    Public stattrakconsumerxp = 15
    Public stattrakindustrialxp = 20
    Public stattrakbluexp = 45
    Public stattrakpurplexp = 60
    Public stattrakpinkxp = 70
    Public stattrakredxp = 90
    Public stattrakknifexp = 400
    ''' <summary>
    ''' Load sets this to 0 once the saved max level is reached.
    ''' </summary>
    Private xpmultiplier = 1.3
    Private maxlevel As Boolean = False

    ''' <summary>
    ''' Used as ProgressBar4's Maximum at the end of Load.
    ''' </summary>
    Private packagedroptime = 300

    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner; cursor X 500 with Left 400 gives
        ' mousex 100.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            ' Keeps that offset fixed, so moving the cursor to X 600 sets Left to 500 and the form
            ' follows without jumping.
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        ' The tilde key opens the cheat console.
        If e.KeyCode = Keys.Oemtilde Then
            cheatconsole.Show()
        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        AxShockwaveFlash1.Size = New Size(262, 158)

        ' The console opens once on first run; the flag is cleared and saved so it does not open
        ' again.
        If My.Settings.firstime = True Then
            cheatconsole.Show()
            My.Settings.firstime = False
            My.Settings.Save()
        End If

        ' Prices load on a separate thread while the rest of this method runs, so the price fields
        ' can still be Nothing after the form appears. The thread hands Dialog1 and the cursor to
        ' this form's thread with BeginInvoke, and it ends with the program.
        thread1 = New System.Threading.Thread(AddressOf thecaseprices)
        thread1.IsBackground = True
        thread1.Start()

        avatar.SizeMode = PictureBoxSizeMode.StretchImage

        If My.Settings.avatar = Nothing Then
            avatar.Image = My.Resources.goavatar
        Else
            ' The saved avatar path is loaded from disk; Image.FromFile keeps the file open while
            ' the image is in use.
            avatar.Image = Image.FromFile(My.Settings.avatar.ToString)
        End If

        If My.Settings.dropprogress <> 0 Then
            ProgressBar4.Value = My.Settings.dropprogress
        End If

        username.Text = My.Settings.name
        ' The startup sound ignores the mute setting.
        My.Computer.Audio.Play(My.Resources.startup, AudioPlayMode.Background)
        marketplace.gopoints.Text = FormatNumber(My.Settings.points, 2)

        ' The two movie URLs differ only by the autoplay parameter.
        If My.Settings.mainmenumusic = True Then
            AxShockwaveFlash1.Movie = "https://www.youtube.com/v/adqmoTTjXFw&autoplay=1&list=PL1HeMW8NZVx1Hta8LIeiI2rNgvmDJ-NUP&shuffle=1"
        ElseIf My.Settings.mainmenumusic = False Then
            AxShockwaveFlash1.Movie = "https://www.youtube.com/v/adqmoTTjXFw&list=PL1HeMW8NZVx1Hta8LIeiI2rNgvmDJ-NUP&shuffle=1"
        End If

        ' Each label shows the saved count of one key, case or package type.
        Label4.Text = My.Settings.esportskey
        Label5.Text = My.Settings.breakoutkey
        Label6.Text = My.Settings.gokey
        Label7.Text = My.Settings.huntsmankey
        Label8.Text = My.Settings.phoenixkey
        Label9.Text = My.Settings.winterkey
        Label10.Text = My.Settings.esports2013
        Label11.Text = My.Settings.esportswinter
        Label12.Text = My.Settings.esports2014
        Label13.Text = My.Settings.gocase1
        Label14.Text = My.Settings.gocase2
        Label15.Text = My.Settings.gocase3
        Label16.Text = My.Settings.huntsmancase
        Label17.Text = My.Settings.phoenixcase
        Label18.Text = My.Settings.wintercase
        Label19.Text = My.Settings.breakoutcase
        Label20.Text = My.Settings.bravocase
        Label44.Text = My.Settings.vanguardkey
        Label55.Text = My.Settings.chroma2key
        Label57.Text = My.Settings.falchionkey
        Label53.Text = My.Settings.falchioncase
        Label51.Text = My.Settings.chroma2case
        vanguardcaseamount.Text = My.Settings.vanguardcase
        Label45.Text = My.Settings.chromacase
        Label2.Text = My.Settings.chromakey
        Label48.Text = My.Settings.shadowcases
        Label73.Text = My.Settings.shadowkey
        Label59.Text = My.Settings.packagecache
        Label61.Text = My.Settings.packagecobble
        Label63.Text = My.Settings.packagedust2
        Label65.Text = My.Settings.packageinferno
        Label67.Text = My.Settings.packagemirage
        Label69.Text = My.Settings.packageoverpass
        Label71.Text = My.Settings.packagetrain

        loadinv()
        ' Random.Next returns the lower bound when both bounds are equal, so marketprice starts at
        ' 1.
        marketprice = RND.Next(1, 1)
        ComboBox1.SelectedItem = "Guns"

        ' SelectedItem was just set to "Guns", so this branch picks the inventory panel on load.
        If ComboBox1.SelectedItem = "Guns" Then
            inventorypanel.Visible = True
            caseandkeypanel.Visible = False
        End If

        If ComboBox1.SelectedItem = "Cases and Keys" Then
            caseandkeypanel.Visible = True
            inventorypanel.Visible = False
        End If

        debugchance.Text = overallchancedrop

        ' Level and XP progress come back from settings before the max-level check below overrides
        ' the XP bar.
        level = My.Settings.level
        xp = My.Settings.xp
        xpneeded = My.Settings.xpneeded
        ProgressBar2.Maximum = 100

        ' At max level the XP timer stops, the multiplier becomes 0 and the bar is pinned full.
        If My.Settings.maxlevel = True Then
            xptimer.Enabled = False
            xpmultiplier = 0
            ProgressBar2.Value = 100
        End If

        ' Restores the money timer's minute and second display and its progress bar.
        minute.Text = My.Settings.moneyminute
        second.Text = My.Settings.moneysecond
        ProgressBar3.Value = My.Settings.moneyprogress

        updateshit()

        ProgressBar4.Maximum = packagedroptime

    End Sub

End Class
