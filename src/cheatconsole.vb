''' <summary>
''' Runs a draggable console window that echoes typed commands into a log box and, once an unlock
''' command has been entered, accepts two more commands that change the saved settings. Pressing
''' Enter in the input box triggers the button's click handler, so typed and clicked commands follow
''' the same path. The mouse down, move and up handlers share the drag flag and the stored cursor
''' offset to move the borderless form. On load the window may play a sound, then fills the log with
''' help text. The tilde key or a click on Label2 closes it.
''' </summary>
Public NotInheritable Class cheatconsole
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, captured at mouse down so that the grabbed
    ''' point stays under the pointer while dragging.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Declared without a type, so it is an Object holding a Boolean. It is never written to
    ''' My.Settings, so the unlock lasts only as long as this form object.
    ''' </summary>
    Dim cheatsunlocked = False
    Private Sub cheatconsole_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' For example, with the form's Left at 100 and the cursor's X at 130, mousex becomes 30.
        ' If the cursor later moves to 200, the move handler sets Left to 170.
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub cheatconsole_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' These handlers fire only while the pointer is over the form's own surface. Presses on
        ' child controls do not start a drag.
        If drag Then
            ' Uses screen coordinates from Cursor.Position rather than e, because e's coordinates
            ' are relative to the form and would shift as the form moves.
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub cheatconsole_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        ' Enter reuses the click handler, so the command logic lives in Button1_Click alone.
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
        ' This check is separate from the Enter check, so the tilde key closes the console even in
        ' the middle of typing a command.
        If e.KeyCode = Keys.Oemtilde Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Two-state command parser. While locked, only the unlock command is recognised. After
        ' that, only the two cheat commands are recognised, and the unlock text itself falls
        ' through to the unknown-command branch.
        If cheatsunlocked = False Then
            ' The text is compared without trimming, so leading or trailing spaces make it an
            ' unknown command. On a match the command is echoed and the flag flips, so later input
            ' goes to the second branch.
            If TextBox2.Text = "sv_cheats 1" Then
                TextBox1.AppendText(TextBox2.Text & vbCrLf)
                TextBox2.Clear()
                cheatsunlocked = True
            Else
                TextBox1.AppendText("Unknown command: " & TextBox2.Text & vbCrLf)
                TextBox2.Clear()
            End If
        ElseIf cheatsunlocked = True Then
            If TextBox2.Text = "impulse 101" Then
                TextBox1.AppendText(TextBox2.Text & vbCrLf & "Added 5000 GO Points..." & vbCrLf)
                TextBox2.Clear()
                ' The new total is saved straight away so that it survives a restart, and is then
                ' shown on the marketplace form's label.
                My.Settings.points += 5000
                My.Settings.Save()
                ' FormatNumber with 2 forces two decimal places using the current culture's
                ' grouping. For example, 1234.5 plus 5000 is shown as 6,234.50 under a US culture.
                marketplace.gopoints.Text = FormatNumber(My.Settings.points, 2)
            ElseIf TextBox2.Text = "resetall" Then
                ' Reset puts every setting back to its default value, and Save writes those
                ' defaults to storage before Form1 is closed. This branch neither echoes the
                ' command nor clears the input box.
                My.Settings.Reset()
                My.Settings.Save()
                Form1.Close()
            Else
                ' Anything else is echoed with a prefix and the input is cleared, so the user can
                ' type the next command at once.
                TextBox1.AppendText("Unknown command: " & TextBox2.Text & vbCrLf)
                TextBox2.Clear()
            End If
        End If
    End Sub

    Private Sub cheatconsole_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In Background mode the sound plays asynchronously, so loading the help text is not held
        ' up. The sound is skipped when the mute setting is on.
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.buttonclickrelease, AudioPlayMode.Background)
        End If
        ' The log is filled with AppendText, which adds each block after the existing text, so the
        ' order of these calls is the order the lines appear in.
        TextBox1.AppendText("Welcome to CS:GO Case Simulator!" & vbCrLf)
        TextBox1.AppendText("Version 3.1.2" & vbCrLf)
        TextBox1.AppendText("Created by CaseDev" & vbCrLf)
        TextBox1.AppendText("Art/sound assets by Valve" & vbCrLf & vbCrLf)
        TextBox1.AppendText("To start playing, buy a case and a key. Then, click the icon of the case and key to use them. Finally, click Use Key." & vbCrLf)
        TextBox1.AppendText("To sell a gun, just click it in your inventory." & vbCrLf)
        TextBox1.AppendText("To use the trade contract, click Trade Contract. Then, select which kind of trade up to do. To reset your selection, simply exit the Trade Contract window." & vbCrLf)
        TextBox1.AppendText("You will recieve $100 every 30 minutes. A message will pop up when you do. Enter the captcha verification and click OK to recieve your funds." & vbCrLf)
        TextBox1.AppendText("If your bank account reaches $0, then it's GAME OVER and you lose your account! So sell your guns!" & vbCrLf)
        TextBox1.AppendText("Bring up this console anytime by pressing '~' (Tilde) key." & vbCrLf)
        TextBox1.AppendText("I hope you enjoy!" & vbCrLf & vbCrLf)
        TextBox1.AppendText("Be sure to visit http://downloads.example/tools/1000 or http://games.example/games/case-sim/1000 for the latest updates!" & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.1.2 Update:" & vbCrLf & "Fixed Bravo Case and wrong key." & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.1.1 Update:" & vbCrLf & "Fixed double conversion error." & vbCrLf & "Added loading bar for Market Price fetching." & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.1.0 Update:" & vbCrLf & "-Shadow Cases" & vbCrLf & "-Souvenir Cases and Drops" & vbCrLf & "-Changed currency format to USD only" & vbCrLf & "-Now uses real Market prices if possible" & vbCrLf & "-Added mute button" & vbCrLf & "-Adjusted XP values" & vbCrLf & "-Updated case and key validation" & vbCrLf & "-Updated case spinning code" & vbCrLf & "-Updated trade contract" & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.0.2 Update:" & vbCrLf & "-Fixed regional related errors." & vbCrLf & "-Fixed tradeup contract bug." & vbCrLf & "-Fixed avatar creator." & vbCrLf & "-Changed Market Place quanitiy to a combobox (you no longer have to type the amount you want, just select from a list)" & vbCrLf & "-Double XP weekends removed." & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.0.1 Update:" & vbCrLf & "-Simulated paychecks. Get $100 in your bank balance every 30 minutes." & vbCrLf & "-Improved Trade Contract" & vbCrLf & "-Increased StatTrak chance." & vbCrLf & "-Fixed rank title clipping." & vbCrLf & "-Double XP weekends: Friday-Sunday" & vbCrLf & "-Leveling XP adjusted." & vbCrLf & "-Trade contracts now give XP." & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.0.0 Update:" & vbCrLf & "-Chroma 2 and Falchion Cases added!" & vbCrLf & "-Achievements added." & vbCrLf & "-Ranking system (open cases to earn XP)." & vbCrLf & "-New GUI." & vbCrLf & "-StatTrak Trade Ups implemented." & vbCrLf & "-Improved coding." & vbCrLf & "-Skin stats implemented." & vbCrLf & "-Knife drop rate decreased." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.3.0 Update:" & vbCrLf & "-Chrome case and knives added!" & vbCrLf & "-Fixed some knife names." & vbCrLf & "-Two seperate builds for testing: Build A is original and Build B omitted suspicous problem inducers for some people." & vbCrLf & "-Added a skin donation button. Donate if you like what you see!" & vbCrLf & "-Renamed Inventory tab to Loot. Buying cases/keys DO NOT SHOW UP IN THIS TAB! They are the number besides the price in Marketplace!" & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.2.5 Update:" & vbCrLf & "Fixed knives not dropping." & vbCrLf & "Slight GUI changes." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.2.4 Update:" & vbCrLf & "Memory leak fix." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.2.3 Update:" & vbCrLf & "Fixed Trade contract tradeup." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.2.2 Update:" & vbCrLf & "Fixed bug giving always StatTrak." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.2.1 Update:" & vbCrLf & "Fixed more empty skins." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.2.0 Update:" & vbCrLf & "- Trade contract now simulates real trade up contract: trade up is now only from collection given." & vbCrLf & _
                            "- Gun prices now simulates real market prices (not 100% accurate)" & vbCrLf & _
                            "- Gun conditions implemented (Factory New - BattleScarred)" & vbCrLf & _
                            "- Fixed more empty skins." & vbCrLf & _
                            "- Minor GUI fixes." & vbCrLf & _
                            "- 'Add Funds' button now available in STATS menu." & vbCrLf & _
                            "- Updated Add Funds GUI." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.1.0 Update:" & vbCrLf & _
                            "- Added StatTrak™ to all weapons." & vbCrLf & _
                            "- Fixed Trade Up Contract giving empty skins." & vbCrLf & _
                            "- Updated Trade Contract and Trade Sheet interface." & vbCrLf & _
                            "- Fixed Winter Offensive key showing wrong icon." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.0.0 Update:" & vbCrLf & _
                            "- GUI Overhaul." & vbCrLf & _
                            "- Added knives as drops." & vbCrLf & _
                            "- Added Operation Vanguard weapons." & vbCrLf & _
                            "- Added Options menu. Change your profile picture and username there!" & vbCrLf & _
                            "- Keys and cases all in one page now called 'Marketplace'." & vbCrLf & _
                            "- Dynamic Gun Prices tweaked." & vbCrLf & _
                            "- Changed GO points to Steam Wallet Funds." & vbCrLf & _
                            "- Added Market History." & vbCrLf & _
                            "- Added Main menu music." & vbCrLf & _
                            "- Some code optimization." & vbCrLf & vbCrLf)
        TextBox1.AppendText("1.0.1 Update:" & vbCrLf & _
                            "- Fixed bug in trade contract." & vbCrLf)
    End Sub
End Class
