' Holds the instance state of a Windows Forms window declared as a designer-generated partial
' class. It has scalar fields of several types, two numbered series of 58 fields each, a block of
' public untyped fields other classes can reach, one worker thread reference and the WithEvents
' control references that event handlers attach to. Every field belongs to the instance and starts
' at its type default: 0 for Integer and Double, False for Boolean, and Nothing for String,
' Object, arrays and controls. Code that reads a field before assigning it sees those defaults.
Imports System.Runtime.InteropServices
Imports System
Imports System.Windows
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports mshtml
Imports System.Windows.Forms
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Media
Imports Newtonsoft.Json
Imports System.IO.Stream
Imports System.Web
Imports System.Math
Imports casesimulator.Form1

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both strings start as Nothing. VB's = operator treats Nothing as equal to "", so a test like
    ''' currentkey = "" is True before any assignment.
    ''' </summary>
    Dim currentkey As String
    Dim currentcase As String
    ''' <summary>
    ''' These Integer fields start at 0, so any position computed from them before assignment is
    ''' measured from the origin.
    ''' </summary>
    Dim posX As Integer
    Dim startlocationx As Integer
    Dim startlocationy As Integer
    Dim inventorynewline As Integer
    Dim wepgrade As String
    ''' <summary>
    ''' marketprice and conditionprice are Double, but randommarketprice below is Integer. Assigning
    ''' one of these to it without an explicit conversion rounds to the nearest even value (2.5
    ''' becomes 2 and 3.5 becomes 4), and the fraction is lost.
    ''' </summary>
    Dim marketprice As Double
    Dim gunname As String
    Dim knifeloot As String
    Dim conditionprice As Double
    Dim captcha As String
    Dim counter As Integer
    Dim randomknife As Integer
    ''' <summary>
    ''' These are 58 separate Integer fields, Random1 to Random58, not an array. A loop cannot index
    ''' them, so each one must be read or written by name, and adding an entry means declaring
    ''' another field.
    ''' </summary>
    Dim Random1 As Integer
    Dim Random2 As Integer
    Dim Random3 As Integer
    Dim Random4 As Integer
    Dim Random5 As Integer
    Dim Random6 As Integer
    Dim Random7 As Integer
    Dim Random8 As Integer
    Dim Random9 As Integer
    Dim Random10 As Integer
    Dim Random11 As Integer
    Dim Random12 As Integer
    Dim Random13 As Integer
    Dim Random14 As Integer
    Dim Random15 As Integer
    Dim Random16 As Integer
    Dim Random17 As Integer
    Dim Random18 As Integer
    Dim Random19 As Integer
    Dim Random20 As Integer
    Dim Random21 As Integer
    Dim Random22 As Integer
    Dim Random23 As Integer
    Dim Random24 As Integer
    Dim Random25 As Integer
    Dim Random26 As Integer
    Dim Random27 As Integer
    Dim Random28 As Integer
    Dim Random29 As Integer
    Dim Random30 As Integer
    Dim Random31 As Integer
    Dim Random32 As Integer
    Dim Random33 As Integer
    Dim Random34 As Integer
    Dim Random35 As Integer
    Dim Random36 As Integer
    Dim Random37 As Integer
    Dim Random38 As Integer
    Dim Random39 As Integer
    Dim Random40 As Integer
    Dim Random41 As Integer
    Dim Random42 As Integer
    Dim Random43 As Integer
    Dim Random44 As Integer
    Dim Random45 As Integer
    Dim Random46 As Integer
    Dim Random47 As Integer
    Dim Random48 As Integer
    Dim Random49 As Integer
    Dim Random50 As Integer
    Dim Random51 As Integer
    Dim Random52 As Integer
    Dim Random53 As Integer
    Dim Random54 As Integer
    Dim Random55 As Integer
    Dim Random56 As Integer
    Dim Random57 As Integer
    Dim Random58 As Integer
    ''' <summary>
    ''' This String series uses the same suffix range, 1 to 58, as the Integer series above. Each
    ''' entry is Nothing until assigned.
    ''' </summary>
    Dim stattrakRandom1 As String
    Dim stattrakRandom2 As String
    Dim stattrakRandom3 As String
    Dim stattrakRandom4 As String
    Dim stattrakRandom5 As String
    Dim stattrakRandom6 As String
    Dim stattrakRandom7 As String
    Dim stattrakRandom8 As String
    Dim stattrakRandom9 As String
    Dim stattrakRandom10 As String
    Dim stattrakRandom11 As String
    Dim stattrakRandom12 As String
    Dim stattrakRandom13 As String
    Dim stattrakRandom14 As String
    Dim stattrakRandom15 As String
    Dim stattrakRandom16 As String
    Dim stattrakRandom17 As String
    Dim stattrakRandom18 As String
    Dim stattrakRandom19 As String
    Dim stattrakRandom20 As String
    Dim stattrakRandom21 As String
    Dim stattrakRandom22 As String
    Dim stattrakRandom23 As String
    Dim stattrakRandom24 As String
    Dim stattrakRandom25 As String
    Dim stattrakRandom26 As String
    Dim stattrakRandom27 As String
    Dim stattrakRandom28 As String
    Dim stattrakRandom29 As String
    Dim stattrakRandom30 As String
    Dim stattrakRandom31 As String
    Dim stattrakRandom32 As String
    Dim stattrakRandom33 As String
    Dim stattrakRandom34 As String
    Dim stattrakRandom35 As String
    Dim stattrakRandom36 As String
    Dim stattrakRandom37 As String
    Dim stattrakRandom38 As String
    Dim stattrakRandom39 As String
    Dim stattrakRandom40 As String
    Dim stattrakRandom41 As String
    Dim stattrakRandom42 As String
    Dim stattrakRandom43 As String
    Dim stattrakRandom44 As String
    Dim stattrakRandom45 As String
    Dim stattrakRandom46 As String
    Dim stattrakRandom47 As String
    Dim stattrakRandom48 As String
    Dim stattrakRandom49 As String
    Dim stattrakRandom50 As String
    Dim stattrakRandom51 As String
    Dim stattrakRandom52 As String
    Dim stattrakRandom53 As String
    Dim stattrakRandom54 As String
    Dim stattrakRandom55 As String
    Dim stattrakRandom56 As String
    Dim stattrakRandom57 As String
    Dim stattrakRandom58 As String
    Dim randommarketprice As Integer
    Dim stattrakchance As Integer
    Dim conditiontype As Integer
    ''' <summary>
    ''' totalprice is a String, unlike the numeric price fields. Any arithmetic on it depends on
    ''' VB's implicit string-to-number conversion, which throws InvalidCastException when the text
    ''' is not numeric.
    ''' </summary>
    Dim totalprice As String
    Dim maxval As Integer
    ''' <summary>
    ''' theloot and chance are plain Integers with no range enforced at declaration. Any bounds they
    ''' must keep have to be applied where they are assigned.
    ''' </summary>
    Dim theloot As Integer
    Dim chance As Integer
    ''' <summary>
    ''' The drop fields come as _min and _max pairs per name, plus the single knifedroploot. All of
    ''' them are 0 until set, so an unset pair describes the empty range from 0 to 0.
    ''' </summary>
    Dim milspecdroploot_min As Integer
    Dim restricteddroploot_min As Integer
    Dim classifieddroploot_min As Integer
    Dim covertdroploot_min As Integer
    Dim milspecdroploot_max As Integer
    Dim restricteddroploot_max As Integer
    Dim classifieddroploot_max As Integer
    Dim covertdroploot_max As Integer
    Dim consumerdroploot_min As Integer
    Dim industrialdroploot_min As Integer
    Dim consumerdroploot_max As Integer
    Dim industrialdroploot_max As Integer
    Dim knifedroploot As Integer
    ''' <summary>
    ''' These String fields start as Nothing. Concatenating Nothing with &amp; yields the other
    ''' operand unchanged, while calling a method on it throws NullReferenceException.
    ''' </summary>
    Dim thecaseloot As String
    Dim thecaseloot_stattrak As String
    Dim skintype As Integer
    Dim drop As Integer
    Dim lootgot As String
    Dim fromcaselootgot As String
    Dim lootcondition As String
    Dim chancecondition As String
    ''' <summary>
    ''' Both arrays are Nothing until assigned. Reading Length or indexing them before that throws
    ''' NullReferenceException, whereas an empty array from a split would have Length 0.
    ''' </summary>
    Dim aryTextFile() As String
    Dim filterinv() As String
    Dim xpleftover As Integer
    Dim level As Integer
    ''' <summary>
    ''' xp is Public, so other classes can read or change it directly. level, xpneeded, xpleftover
    ''' and roundedxp are private, as Dim makes class-level fields in a Class.
    ''' </summary>
    Public xp As Integer
    Dim xpneeded As Integer
    Dim roundedxp As Integer
    Dim progbarval As Integer
    ''' <summary>
    ''' drag starts False, and mousex and mousey start at 0.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Dim marketname As String
    ''' <summary>
    ''' These four fields have no As clause, so they are typed Object. Values keep their runtime
    ''' type, and operations on them are bound at run time rather than checked at compile time.
    ''' </summary>
    Dim zzzcasemarketname
    Dim zzzcasename
    Dim zzzcasefinalprice
    Dim zzzcaseofflineprice
    ''' <summary>
    ''' These 23 public fields are also Object, so any class holding a reference to the form can
    ''' assign a value of any type to them. Arithmetic on them converts at run time and throws if
    ''' the stored value is not numeric.
    ''' </summary>
    Public priceshadow
    Public pricefalchion
    Public pricechroma2
    Public pricechroma
    Public pricego1
    Public pricego2
    Public pricego3
    Public priceesports1
    Public priceesports2
    Public priceesports3
    Public pricehuntsman
    Public pricebravo
    Public pricebreakout
    Public pricephoenix
    Public pricevanguard
    Public pricewinter
    Public pricepackage1
    Public pricepackage2
    Public pricepackage3
    Public pricepackage4
    Public pricepackage5
    Public pricepackage6
    Public pricepackage7
    ''' <summary>
    ''' Windows Forms controls may be touched only from the thread that created them. Code running
    ''' on this thread must go through Invoke or BeginInvoke to update any control declared below.
    ''' </summary>
    Dim thread1 As System.Threading.Thread

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to whatever instance is assigned to each field.
    ''' Assigning a new instance detaches those handlers from the old control and attaches them to
    ''' the new one.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 and Timer3 are Windows Forms timers. Tick is raised on the UI thread, so handlers may
    ''' touch controls directly, but a slow handler freezes the window and no other Tick fires
    ''' meanwhile.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The order of these declarations does not affect layout or stacking. Stacking follows the
    ''' order in which controls are added to their parent's Controls collection.
    ''' </summary>
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lootpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' selectedcase, selectedkey and whatigot are ordinary PictureBox references. Their Image is
    ''' Nothing until set, and setting one does not dispose the image it replaces.
    ''' </summary>
    Friend WithEvents selectedcase As System.Windows.Forms.PictureBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents selectedkey As System.Windows.Forms.PictureBox
    Friend WithEvents whatigot As System.Windows.Forms.PictureBox
    Friend WithEvents lootpreview As System.Windows.Forms.Panel
    Friend WithEvents preview1 As System.Windows.Forms.PictureBox
    Friend WithEvents preview20 As System.Windows.Forms.PictureBox
    Friend WithEvents preview16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside the range from Minimum to Maximum throws ArgumentOutOfRangeException,
    ''' so any computed value must be clamped before it is assigned.
    ''' </summary>
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' This field wraps an ActiveX control through AxHost. Creating it fails at run time unless the
    ''' matching COM component is registered on the machine.
    ''' </summary>
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash

End Class
