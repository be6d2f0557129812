' Handles the open button. When a key and a case are both selected, it checks that the stored key
' name is the one that case name accepts. It then takes one of each from the persisted settings
' counters, saves, plays a sound and refreshes the count labels. Finally it starts Timer1, calls
' that case's routine, disables the button and shows Label3 and Panel3. The form fields
' currentcase, currentkey, keyselected and caseselected are only read here. When a counter reaches
' zero or below, clearkeyandcase is called. Packages take the same path but need no key counter.
Imports System.Text.Encoding
Imports System.Media
Imports System.Net.Sockets
Imports casesimulator.My
Imports Newtonsoft.Json
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Each matching branch runs the same steps: decrement, Save, sound, label refresh, zero check,
    ''' Timer1, case routine, then the UI changes. Adding a case means repeating that block with its
    ''' own currentcase literal, settings properties and labels. A currentcase value that matches no
    ''' branch falls through the chain silently, so nothing is consumed and no message is shown.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        buttonclicksound()
        ' And evaluates both flags without short-circuiting. Both must be True, and that includes
        ' packages, which still need keyselected even though they consume no key.
        If keyselected = True And caseselected = True Then
            Button1.Enabled = True
            ' gokey is shared by gocase1, gocase2, gocase3 and bravocase, so Label6 shows the same
            ' shared key count in all four branches.
            If currentcase = "gocase1" Then
                If currentkey = "gokey" Then
                    ' Worked example: gocase1 = 1 and gokey = 3 become 0 and 2. The test 0 <= 0 is
                    ' True, so clearkeyandcase runs, and the labels then show 2 keys and 0 cases.
                    My.Settings.gocase1 -= 1
                    My.Settings.gokey -= 1
                    ' Saving right after both decrements, before any sound or UI work, means the
                    ' consumption is already persisted even if a later step throws.
                    My.Settings.Save()
                    PlayBackgroundSoundFile()

                    ' Or evaluates both sides, so running out of either the case or the key
                    ' triggers clearkeyandcase. In this branch the check runs before the labels
                    ' are refreshed, while the other branches refresh the labels first.
                    If My.Settings.gocase1 <= 0 Or My.Settings.gokey <= 0 Then
                        clearkeyandcase()
                    End If
                    ' The numeric setting is assigned to a String property, which relies on Visual
                    ' Basic's implicit conversion.
                    Label6.Text = My.Settings.gokey 'refreshing key amount
                    Label13.Text = My.Settings.gocase1 'refreshing go1 amount
                    ' Timer1 is enabled before wepcase is called, so the timer is already running
                    ' by the time the case routine starts.
                    Timer1.Enabled = True
                    wepcase()
                    ' A disabled button raises no Click events, so a repeated click cannot
                    ' decrement the counters again while this open is shown.
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    ' On a key mismatch nothing is decremented or saved, and the selection is left
                    ' as it was.
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "vancase" Then
                ' The currentcase and currentkey literals do not always match the settings
                ' property names; here "vancase" maps to vanguardcase and "vankey" to vanguardkey.
                ' Match each branch by its literal, not by the property name.
                If currentkey = "vankey" Then
                    My.Settings.vanguardcase -= 1
                    My.Settings.vanguardkey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    ' Label44 holds the vanguard key count and vanguardcaseamount holds the case
                    ' count. Both are refreshed from the settings after the decrement.
                    Label44.Text = My.Settings.vanguardkey 'refreshing key amount
                    vanguardcaseamount.Text = My.Settings.vanguardcase 'refreshing case amount
                    ' Same rule as the other branches: either counter at zero or below clears the
                    ' selection before the open continues.
                    If My.Settings.vanguardcase <= 0 Or My.Settings.vanguardkey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    vanguard()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "gocase2" Then
                If currentkey = "gokey" Then
                    ' Only gocase2 differs from the gocase1 branch. The shared gokey is
                    ' decremented the same way, and Label14 shows this case's own count.
                    My.Settings.gocase2 -= 1
                    My.Settings.gokey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label6.Text = My.Settings.gokey 'refreshing key amount
                    Label14.Text = My.Settings.gocase2 'refreshing case amount
                    If My.Settings.gocase2 <= 0 Or My.Settings.gokey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    wepcase2()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "gocase3" Then
                If currentkey = "gokey" Then
                    ' Only the case counter and Label15 differ from the other gokey branches, and
                    ' wepcase3 is the routine called.
                    My.Settings.gocase3 -= 1
                    My.Settings.gokey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label6.Text = My.Settings.gokey 'refreshing key amount
                    Label15.Text = My.Settings.gocase3 'refreshing case amount
                    If My.Settings.gocase3 <= 0 Or My.Settings.gokey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    wepcase3()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "esports2013" Then
                ' esportskey is shared by esports2013, esportswinter and esports2014, and Label4
                ' is their common key label.
                If currentkey = "esportskey" Then
                    My.Settings.esports2013 -= 1
                    My.Settings.esportskey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label4.Text = My.Settings.esportskey 'refreshing key amount
                    Label10.Text = My.Settings.esports2013 'refreshing case amount
                    ' The key is tested before the case here, but Or is symmetric, so the result
                    ' is the same as in the other branches.
                    If My.Settings.esportskey <= 0 Or My.Settings.esports2013 <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    esports2013()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "esportswinter" Then
                ' esportswinter is both the currentcase literal and the routine name called
                ' further down, and it shares esportskey with the other two esports cases.
                If currentkey = "esportskey" Then
                    My.Settings.esportswinter -= 1
                    My.Settings.esportskey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label4.Text = My.Settings.esportskey 'refreshing key amount
                    Label11.Text = My.Settings.esportswinter 'refreshing case amount
                    If My.Settings.esportswinter <= 0 Or My.Settings.esportskey <= 0 Then

                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    esportswinter()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "esports2014" Then
                ' The esports2014 branch decrements its own counter plus the shared esportskey,
                ' and shows the case count in Label12.
                If currentkey = "esportskey" Then
                    My.Settings.esports2014 -= 1
                    My.Settings.esportskey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label4.Text = My.Settings.esportskey 'refreshing key amount
                    Label12.Text = My.Settings.esports2014 'refreshing case amount
                    If My.Settings.esports2014 <= 0 Or My.Settings.esportskey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    esports2014()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "huntsmancase" Then
                ' huntsmancase pairs only with huntsmankey; Label7 shows the key count and Label16
                ' the case count.
                If currentkey = "huntsmankey" Then
                    My.Settings.huntsmancase -= 1
                    My.Settings.huntsmankey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label7.Text = My.Settings.huntsmankey 'refreshing key amount
                    Label16.Text = My.Settings.huntsmancase 'refreshing case amount
                    If My.Settings.huntsmancase <= 0 Or My.Settings.huntsmankey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    huntsman()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "phoenixcase" Then
                ' phoenixcase pairs only with phoenixkey; Label8 and Label17 show the two counts.
                If currentkey = "phoenixkey" Then
                    My.Settings.phoenixcase -= 1
                    My.Settings.phoenixkey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label8.Text = My.Settings.phoenixkey 'refreshing key amount
                    Label17.Text = My.Settings.phoenixcase 'refreshing case amount
                    If My.Settings.phoenixcase <= 0 Or My.Settings.phoenixkey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    phoenix()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "wintercase" Then
                ' The "wintercase" branch calls winteroffensive, so the routine name differs from
                ' both the literal and the settings names.
                If currentkey = "winterkey" Then
                    My.Settings.wintercase -= 1
                    My.Settings.winterkey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label9.Text = My.Settings.winterkey 'refreshing key amount
                    Label18.Text = My.Settings.wintercase 'refreshing case amount
                    If My.Settings.wintercase <= 0 Or My.Settings.winterkey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    winteroffensive()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If


            ElseIf currentcase = "breakoutcase" Then
                ' breakoutcase pairs only with breakoutkey; Label5 and Label19 show the two
                ' counts.
                If currentkey = "breakoutkey" Then
                    My.Settings.breakoutcase -= 1
                    My.Settings.breakoutkey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label5.Text = My.Settings.breakoutkey 'refreshing key amount
                    Label19.Text = My.Settings.breakoutcase 'refreshing case amount
                    If My.Settings.breakoutcase <= 0 Or My.Settings.breakoutkey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    breakout()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "chromacase" Then
                ' chromacase and chroma2case each take their own key, so a chromakey selection is
                ' rejected for chroma2case.
                If currentkey = "chromakey" Then
                    My.Settings.chromacase -= 1
                    My.Settings.chromakey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label2.Text = My.Settings.chromakey 'refreshing key amount
                    Label45.Text = My.Settings.chromacase 'refreshing case amount
                    If My.Settings.chromacase <= 0 Or My.Settings.chromakey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    chroma()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "chroma2case" Then
                ' The chroma2 counts are shown in Label55 for the key and Label51 for the case.
                If currentkey = "chroma2key" Then
                    My.Settings.chroma2case -= 1
                    My.Settings.chroma2key -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label55.Text = My.Settings.chroma2key 'refreshing key amount
                    Label51.Text = My.Settings.chroma2case 'refreshing case amount
                    If My.Settings.chroma2case <= 0 Or My.Settings.chroma2key <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    chroma2()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "falchioncase" Then
                ' falchioncase pairs only with falchionkey; Label57 and Label53 show the two
                ' counts.
                If currentkey = "falchionkey" Then
                    My.Settings.falchioncase -= 1
                    My.Settings.falchionkey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label57.Text = My.Settings.falchionkey 'refreshing key amount
                    Label53.Text = My.Settings.falchioncase 'refreshing case amount
                    If My.Settings.falchioncase <= 0 Or My.Settings.falchionkey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    falchion()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "shadowcase" Then
                ' The literal is "shadowcase", but the settings property is shadowcases.
                If currentkey = "shadowkey" Then
                    My.Settings.shadowcases -= 1
                    My.Settings.shadowkey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label73.Text = My.Settings.shadowkey 'refreshing key amount
                    Label48.Text = My.Settings.shadowcases 'refreshing case amount
                    If My.Settings.shadowcases <= 0 Or My.Settings.shadowkey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    shadow()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

                '###################################PACKAGES
            ElseIf currentcase = "packagecache" Then
                ' Packages consume no key. The branch only proceeds when currentkey equals the
                ' literal compared here, and any other stored key name gets the wrong-key message.
                If currentkey = "" Then
                    ' Only the package counter is decremented and saved; no key counter changes.
                    My.Settings.packagecache -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label59.Text = My.Settings.packagecache 'refreshing package amount
                    ' Only the package count is tested, because no key was spent.
                    If My.Settings.packagecache <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    cache()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "packagecobble" Then
                If currentkey = "" Then
                    ' The cobble branch follows the package pattern: the packagecobble counter and
                    ' Label61, then the cobble routine.
                    My.Settings.packagecobble -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label61.Text = My.Settings.packagecobble 'refreshing package amount
                    If My.Settings.packagecobble <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    cobble()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If

            ElseIf currentcase = "packagedust2" Then
                If currentkey = "" Then
                    ' packagedust2 counts down and Label63 is refreshed; the zero check below uses
                    ' only this counter.
                    My.Settings.packagedust2 -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label63.Text = My.Settings.packagedust2 'refreshing package amount
                    If My.Settings.packagedust2 <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    dust2()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "packageinferno" Then
                If currentkey = "" Then
                    ' Same package pattern, using packageinferno and Label65.
                    My.Settings.packageinferno -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label65.Text = My.Settings.packageinferno 'refreshing package amount
                    If My.Settings.packageinferno <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    inferno()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "packagemirage" Then
                If currentkey = "" Then
                    ' Same package pattern, using packagemirage and Label67.
                    My.Settings.packagemirage -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label67.Text = My.Settings.packagemirage 'refreshing package amount
                    If My.Settings.packagemirage <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    mirage()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "packageoverpass" Then
                If currentkey = "" Then
                    ' Same package pattern, using packageoverpass and Label69.
                    My.Settings.packageoverpass -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label69.Text = My.Settings.packageoverpass 'refreshing package amount
                    If My.Settings.packageoverpass <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    overpass()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            ElseIf currentcase = "packagetrain" Then
                If currentkey = "" Then
                    ' Same package pattern, using packagetrain and Label71.
                    My.Settings.packagetrain -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label71.Text = My.Settings.packagetrain 'refreshing package amount
                    If My.Settings.packagetrain <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    train()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
                '###################################
            ElseIf currentcase = "bravocase" Then
                ' bravocase also spends the shared gokey, so opening it lowers the key count shown
                ' for the three go cases.
                If currentkey = "gokey" Then
                    My.Settings.bravocase -= 1
                    My.Settings.gokey -= 1
                    My.Settings.Save()
                    PlayBackgroundSoundFile()
                    Label6.Text = My.Settings.gokey 'refreshing key amount
                    Label20.Text = My.Settings.bravocase 'refreshing case amount
                    If My.Settings.bravocase <= 0 Or My.Settings.gokey <= 0 Then
                        clearkeyandcase()
                    End If
                    Timer1.Enabled = True
                    bravo()
                    Button1.Enabled = False
                    Label3.Visible = True
                    Panel3.Visible = True
                Else
                    MsgBox("Wrong key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
                End If
            End If
        Else
            ' keyselected is tested first, so when neither is selected only the missing-key
            ' message appears.
            If keyselected = False Then
                MsgBox("No key selected!", MsgBoxStyle.Critical, "GO Case Simulator")
            ElseIf caseselected = False Then
                ' This message appears only when a key is selected but no case is, and nothing is
                ' consumed.
                MsgBox("No case selected!", MsgBoxStyle.Critical, "GO Case Simulator")
            End If
        End If
    End Sub
End Class
