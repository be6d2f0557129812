Imports System.Windows.Forms.AxHost
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports System.DateTime
Imports System.Timers
Imports System.Media

Partial Public NotInheritable Class tradecontract
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the picture name in thepicname to one collection flag by comparing whole strings. Each
    ''' If is tested on its own, with no ElseIf or Select Case, but every literal below is distinct,
    ''' so one call sets at most one flag and the order of the blocks does not change the result. A
    ''' name that matches no entry sets no flag and raises no error. That includes an empty string
    ''' or Nothing, since Visual Basic compares Nothing as an empty string.
    ''' </summary>
    Public Sub listofguns()

        ' Matching is on the whole name, so "train_1" never matches "train_10". Whether case
        ' matters follows the Option Compare setting in effect for this file. Train pictures run
        ' from "train_1" to "train_15", with no leading zero.
        If thepicname = "train_1" Then
            ' Nothing in this method sets any flag to False, so flags accumulate across calls. If
            ' one call runs with "train_3" and a later call runs with "mirage_1", both
            ' package_train and package_mirage are True afterwards. Assigning True to a flag that
            ' is already True changes nothing, so repeating a name is harmless.
            package_train = True
        End If
        ' There is no Exit Sub after a match. For "train_2", the "train_1" test fails, this test
        ' passes, and all the remaining tests still run. With the 281 literals in this method,
        ' every call makes 281 comparisons, whether or not an early block matched.
        If thepicname = "train_2" Then
            package_train = True
        End If
        If thepicname = "train_3" Then
            package_train = True
        End If
        If thepicname = "train_4" Then
            package_train = True
        End If
        If thepicname = "train_5" Then
            package_train = True
        End If
        If thepicname = "train_6" Then
            package_train = True
        End If
        If thepicname = "train_7" Then
            package_train = True
        End If
        If thepicname = "train_8" Then
            package_train = True
        End If
        If thepicname = "train_9" Then
            package_train = True
        End If
        ' "train_10" reaches this block only. The "train_1" test above compares the whole string,
        ' so a shared leading "train_1" is not enough to match it. Each two-digit item therefore
        ' needs its own block, as here.
        If thepicname = "train_10" Then
            package_train = True
        End If
        If thepicname = "train_11" Then
            package_train = True
        End If
        If thepicname = "train_12" Then
            package_train = True
        End If
        If thepicname = "train_13" Then
            package_train = True
        End If
        If thepicname = "train_14" Then
            package_train = True
        End If
        If thepicname = "train_15" Then
            ' "train_16" matches no literal and falls through every group. package_train then
            ' keeps whatever value it already had, which may be True from an earlier call.
            package_train = True
        End If
        ' Overpass pictures run from "overpass_1" to "overpass_15" and set package_overpass.
        If thepicname = "overpass_1" Then
            ' Under Option Compare Binary, "Overpass_1" with a capital letter sets nothing here.
            ' Under Option Compare Text, the same name sets package_overpass. A caller that builds
            ' names with different casing depends on that setting.
            package_overpass = True
        End If
        If thepicname = "overpass_2" Then
            package_overpass = True
        End If
        If thepicname = "overpass_3" Then
            package_overpass = True
        End If
        If thepicname = "overpass_4" Then
            package_overpass = True
        End If
        If thepicname = "overpass_5" Then
            package_overpass = True
        End If
        ' No trimming is done. "overpass_6 " with a trailing space, or " overpass_6" with a
        ' leading one, fails this test and every other test.
        If thepicname = "overpass_6" Then
            package_overpass = True
        End If
        If thepicname = "overpass_7" Then
            package_overpass = True
        End If
        If thepicname = "overpass_8" Then
            package_overpass = True
        End If
        If thepicname = "overpass_9" Then
            package_overpass = True
        End If
        If thepicname = "overpass_10" Then
            package_overpass = True
        End If
        If thepicname = "overpass_11" Then
            package_overpass = True
        End If
        If thepicname = "overpass_12" Then
            package_overpass = True
        End If
        If thepicname = "overpass_13" Then
            package_overpass = True
        End If
        If thepicname = "overpass_14" Then
            package_overpass = True
        End If
        If thepicname = "overpass_15" Then
            ' To add an item, add an If block with the exact literal and the flag of its group.
            ' The literal must not appear in any other group. If "overpass_3" also appeared under
            ' mirage, one call would set both flags and break the one-flag rule.
            package_overpass = True
        End If
        ' Mirage pictures run from "mirage_1" to "mirage_15" and set package_mirage.
        If thepicname = "mirage_1" Then
            ' The position of a block within the method does not affect the result. A new mirage
            ' entry placed at the end of the method would still set package_mirage, because the
            ' literals are distinct.
            package_mirage = True
        End If
        If thepicname = "mirage_2" Then
            package_mirage = True
        End If
        If thepicname = "mirage_3" Then
            package_mirage = True
        End If
        If thepicname = "mirage_4" Then
            package_mirage = True
        End If
        If thepicname = "mirage_5" Then
            package_mirage = True
        End If
        If thepicname = "mirage_6" Then
            package_mirage = True
        End If
        If thepicname = "mirage_7" Then
            package_mirage = True
        End If
        If thepicname = "mirage_8" Then
            package_mirage = True
        End If
        If thepicname = "mirage_9" Then
            package_mirage = True
        End If
        If thepicname = "mirage_10" Then
            package_mirage = True
        End If
        If thepicname = "mirage_11" Then
            package_mirage = True
        End If
        If thepicname = "mirage_12" Then
            package_mirage = True
        End If
        If thepicname = "mirage_13" Then
            package_mirage = True
        End If
        If thepicname = "mirage_14" Then
            package_mirage = True
        End If
        If thepicname = "mirage_15" Then
            ' "mirage_16" has no block, so that name leaves package_mirage unchanged.
            package_mirage = True
        End If
        ' Inferno has only six entries, "inferno_1" to "inferno_6". A picture named "inferno_7" or
        ' higher sets no flag unless a matching block is added here.
        If thepicname = "inferno_1" Then
            ' "inferno_01" sets nothing. This group has no leading-zero form, unlike the
            ' esports2014, huntsman and phoenix groups further down.
            package_inferno = True
        End If
        If thepicname = "inferno_2" Then
            package_inferno = True
        End If
        If thepicname = "inferno_3" Then
            package_inferno = True
        End If
        If thepicname = "inferno_4" Then
            package_inferno = True
        End If
        If thepicname = "inferno_5" Then
            package_inferno = True
        End If
        If thepicname = "inferno_6" Then
            ' With "inferno_7", every test from here to the end fails, and the call returns with
            ' all flags as they were.
            package_inferno = True
        End If
        ' The 2 in "dust2" is part of the prefix, not the item number. "dust2_1" is item 1, and
        ' the entries run to "dust2_15".
        If thepicname = "dust2_1" Then
            ' "dust_2" and "dust2_02" both fail here. Only the exact form prefix "dust2_" followed
            ' by an unpadded number sets package_dust2.
            package_dust2 = True
        End If
        If thepicname = "dust2_2" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_3" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_4" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_5" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_6" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_7" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_8" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_9" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_10" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_11" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_12" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_13" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_14" Then
            package_dust2 = True
        End If
        If thepicname = "dust2_15" Then
            ' "dust2_16" would need a new block, since the group ends here.
            package_dust2 = True
        End If
        ' Pictures prefixed "cobblestone_" set package_cobble. The flag name differs from the
        ' picture prefix, so a text search for one will not find the other. The entries run from 1
        ' to 15.
        If thepicname = "cobblestone_1" Then
            ' "cobble_1" matches nothing. Only the full "cobblestone_" prefix sets this flag, even
            ' though the flag itself uses the shorter word.
            package_cobble = True
        End If
        If thepicname = "cobblestone_2" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_3" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_4" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_5" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_6" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_7" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_8" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_9" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_10" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_11" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_12" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_13" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_14" Then
            package_cobble = True
        End If
        If thepicname = "cobblestone_15" Then
            ' "cobblestone_16" has no block and leaves package_cobble unchanged.
            package_cobble = True
        End If
        ' Cache stops at "cache_13", two short of the fifteen used by most of the map groups
        ' above.
        If thepicname = "cache_1" Then
            ' "cache_14" and "cache_15" follow the same pattern as the last entries of the other
            ' groups, but they have no blocks, so they set no flag.
            package_cache = True
        End If
        If thepicname = "cache_2" Then
            package_cache = True
        End If
        If thepicname = "cache_3" Then
            package_cache = True
        End If
        If thepicname = "cache_4" Then
            package_cache = True
        End If
        If thepicname = "cache_5" Then
            package_cache = True
        End If
        If thepicname = "cache_6" Then
            package_cache = True
        End If
        If thepicname = "cache_7" Then
            package_cache = True
        End If
        If thepicname = "cache_8" Then
            package_cache = True
        End If
        If thepicname = "cache_9" Then
            package_cache = True
        End If
        If thepicname = "cache_10" Then
            package_cache = True
        End If
        If thepicname = "cache_11" Then
            package_cache = True
        End If
        If thepicname = "cache_12" Then
            package_cache = True
        End If
        If thepicname = "cache_13" Then
            ' A name that ends after "cache_13" in some other group's numbering, such as
            ' "cache_013", still matches nothing. This group has no leading-zero entries.
            package_cache = True
        End If
        ' Shadow runs from "shadow_1" to "shadow_17". From here on the flags carry no package_
        ' prefix.
        If thepicname = "shadow_1" Then
            ' "shadow_16" and "shadow_17" do set shadow, because this group goes past fifteen. For
            ' example, "shadow_17" fails the sixteen tests above and passes the last one.
            shadow = True
        End If
        If thepicname = "shadow_2" Then
            shadow = True
        End If
        If thepicname = "shadow_3" Then
            shadow = True
        End If
        If thepicname = "shadow_4" Then
            shadow = True
        End If
        If thepicname = "shadow_5" Then
            shadow = True
        End If
        If thepicname = "shadow_6" Then
            shadow = True
        End If
        If thepicname = "shadow_7" Then
            shadow = True
        End If
        If thepicname = "shadow_8" Then
            shadow = True
        End If
        If thepicname = "shadow_9" Then
            shadow = True
        End If
        If thepicname = "shadow_10" Then
            shadow = True
        End If
        If thepicname = "shadow_11" Then
            shadow = True
        End If
        If thepicname = "shadow_12" Then
            shadow = True
        End If
        If thepicname = "shadow_13" Then
            shadow = True
        End If
        If thepicname = "shadow_14" Then
            shadow = True
        End If
        If thepicname = "shadow_15" Then
            shadow = True
        End If
        If thepicname = "shadow_16" Then
            shadow = True
        End If
        If thepicname = "shadow_17" Then
            ' "shadow_18" matches nothing.
            shadow = True
        End If
        ' The "chroma2_" names set chroma2 and run from 1 to 16. Because matching is on the whole
        ' name, "chroma2_1" never sets the chroma flag handled by the "chroma_" entries further
        ' down.
        If thepicname = "chroma2_1" Then
            ' "chroma2_1" sets chroma2 only. Its text is not equal to any "chroma_" literal
            ' further down, so chroma is left unchanged.
            chroma2 = True
        End If
        If thepicname = "chroma2_2" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_3" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_4" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_5" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_6" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_7" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_8" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_9" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_10" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_11" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_12" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_13" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_14" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_15" Then
            chroma2 = True
        End If
        If thepicname = "chroma2_16" Then
            ' "chroma2_17" has no block and sets no flag.
            chroma2 = True
        End If
        ' Falchion runs from "falchion_1" to "falchion_17".
        If thepicname = "falchion_1" Then
            ' "falchion_01" matches nothing. This group is unpadded, like train and mirage.
            falchion = True
        End If
        If thepicname = "falchion_2" Then
            falchion = True
        End If
        If thepicname = "falchion_3" Then
            falchion = True
        End If
        If thepicname = "falchion_4" Then
            falchion = True
        End If
        If thepicname = "falchion_5" Then
            falchion = True
        End If
        If thepicname = "falchion_6" Then
            falchion = True
        End If
        If thepicname = "falchion_7" Then
            falchion = True
        End If
        If thepicname = "falchion_8" Then
            falchion = True
        End If
        If thepicname = "falchion_9" Then
            falchion = True
        End If
        If thepicname = "falchion_10" Then
            falchion = True
        End If
        If thepicname = "falchion_11" Then
            falchion = True
        End If
        If thepicname = "falchion_12" Then
            falchion = True
        End If
        If thepicname = "falchion_13" Then
            falchion = True
        End If
        If thepicname = "falchion_14" Then
            falchion = True
        End If
        If thepicname = "falchion_15" Then
            falchion = True
        End If
        If thepicname = "falchion_16" Then
            falchion = True
        End If
        If thepicname = "falchion_17" Then
            ' "falchion_18" has no block.
            falchion = True
        End If
        ' These eight names have no underscore, and all of them set wepcase1, including "wepcase2"
        ' through "wepcase8". The picture named "wepcase2" therefore belongs to the wepcase1 flag.
        ' The wepcase2 flag is set only by the underscored "wepcase2_N" names below. Renaming a
        ' picture from one form to the other moves it to a different flag.
        If thepicname = "wepcase1" Then
            ' "wepcase1_1" matches nothing. There is no underscored "wepcase1_" group, so wepcase1
            ' is reached only through the eight bare names in this block set.
            wepcase1 = True
        End If
        If thepicname = "wepcase2" Then
            ' For "wepcase2", this test passes and wepcase1 becomes True. The "wepcase2_N" tests
            ' below then all fail, so wepcase2 is left as it was.
            wepcase1 = True
        End If
        If thepicname = "wepcase3" Then
            wepcase1 = True
        End If
        If thepicname = "wepcase4" Then
            wepcase1 = True
        End If
        If thepicname = "wepcase5" Then
            wepcase1 = True
        End If
        If thepicname = "wepcase6" Then
            wepcase1 = True
        End If
        If thepicname = "wepcase7" Then
            wepcase1 = True
        End If
        If thepicname = "wepcase8" Then
            ' "wepcase9" has no block and leaves wepcase1 unchanged.
            wepcase1 = True
        End If
        ' The underscored "wepcase2_1" to "wepcase2_11" names are the only ones that set wepcase2.
        If thepicname = "wepcase2_1" Then
            ' "wepcase2_1" sets wepcase2 only. Its text differs from the bare "wepcase2" above, so
            ' wepcase1 is not touched.
            wepcase2 = True
        End If
        If thepicname = "wepcase2_2" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_3" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_4" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_5" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_6" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_7" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_8" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_9" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_10" Then
            wepcase2 = True
        End If
        If thepicname = "wepcase2_11" Then
            ' "wepcase2_12" has no block.
            wepcase2 = True
        End If
        ' The underscored "wepcase3_1" to "wepcase3_11" names are the only ones that set wepcase3.
        ' The bare "wepcase3" above sets wepcase1 instead.
        If thepicname = "wepcase3_1" Then
            ' "wepcase3_1" sets wepcase3 only. The bare "wepcase3" is a different string and
            ' belongs to the wepcase1 set.
            wepcase3 = True
        End If
        If thepicname = "wepcase3_2" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_3" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_4" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_5" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_6" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_7" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_8" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_9" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_10" Then
            wepcase3 = True
        End If
        If thepicname = "wepcase3_11" Then
            ' "wepcase3_12" has no block and sets no flag.
            wepcase3 = True
        End If
        ' Esports 2013 has eight entries, "esports2013_1" to "esports2013_8".
        If thepicname = "esports2013_1" Then
            ' "esports2013_01" matches nothing. Unlike esports2014 below, this group takes the
            ' plain number after the underscore.
            esports2013 = True
        End If
        If thepicname = "esports2013_2" Then
            esports2013 = True
        End If
        If thepicname = "esports2013_3" Then
            esports2013 = True
        End If
        If thepicname = "esports2013_4" Then
            esports2013 = True
        End If
        If thepicname = "esports2013_5" Then
            esports2013 = True
        End If
        If thepicname = "esports2013_6" Then
            esports2013 = True
        End If
        If thepicname = "esports2013_7" Then
            esports2013 = True
        End If
        If thepicname = "esports2013_8" Then
            ' "esports2013_9" has no block.
            esports2013 = True
        End If
        ' These names have no underscore between prefix and number: "esportswinter1" to
        ' "esportswinter11". "esportswinter_1" matches nothing.
        If thepicname = "esportswinter1" Then
            ' "esportswinter12" has no block, so this group stops at eleven.
            esportswinter = True
        End If
        If thepicname = "esportswinter2" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter3" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter4" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter5" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter6" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter7" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter8" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter9" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter10" Then
            esportswinter = True
        End If
        If thepicname = "esportswinter11" Then
            esportswinter = True
        End If
        ' Here a literal 0 comes before the index, which is not padded to a fixed width. Item 9 is
        ' "esports2014_09" and item 10 is "esports2014_010", not "esports2014_10". A picture named
        ' "esports2014_1" or "esports2014_10" sets no flag.
        If thepicname = "esports2014_01" Then
            ' For item n, the matching name is "esports2014_0" joined with n written without
            ' padding, so n = 12 gives "esports2014_012". Code that formats the number to two
            ' digits would produce "esports2014_10" for n = 10, and that name matches nothing.
            esports2014 = True
        End If
        If thepicname = "esports2014_02" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_03" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_04" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_05" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_06" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_07" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_08" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_09" Then
            esports2014 = True
        End If
        ' "esports2014_010" is the first three-character suffix. Its string differs from
        ' "esports2014_01", so item 1 and item 10 never match the same block.
        If thepicname = "esports2014_010" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_011" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_012" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_013" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_014" Then
            esports2014 = True
        End If
        If thepicname = "esports2014_015" Then
            ' "esports2014_016" has no block and sets no flag.
            esports2014 = True
        End If
        ' Huntsman uses the same leading-0 scheme, from "huntsman_01" to "huntsman_013". Item 12,
        ' for example, must be named "huntsman_012".
        If thepicname = "huntsman_01" Then
            ' With the same scheme, item 1 is "huntsman_01" and item 13 is "huntsman_013".
            ' "huntsman_1" and "huntsman_13" match nothing.
            huntsman = True
        End If
        If thepicname = "huntsman_02" Then
            huntsman = True
        End If
        If thepicname = "huntsman_03" Then
            huntsman = True
        End If
        If thepicname = "huntsman_04" Then
            huntsman = True
        End If
        If thepicname = "huntsman_05" Then
            huntsman = True
        End If
        If thepicname = "huntsman_06" Then
            huntsman = True
        End If
        If thepicname = "huntsman_07" Then
            huntsman = True
        End If
        If thepicname = "huntsman_08" Then
            huntsman = True
        End If
        If thepicname = "huntsman_09" Then
            huntsman = True
        End If
        If thepicname = "huntsman_010" Then
            huntsman = True
        End If
        If thepicname = "huntsman_011" Then
            huntsman = True
        End If
        If thepicname = "huntsman_012" Then
            huntsman = True
        End If
        If thepicname = "huntsman_013" Then
            ' "huntsman_014" has no block.
            huntsman = True
        End If
        ' Phoenix also uses the leading-0 scheme, from "phoenix_01" to "phoenix_011".
        If thepicname = "phoenix_01" Then
            ' "phoenix_1" matches nothing. Only the leading-zero form, such as "phoenix_01", sets
            ' phoenix.
            phoenix = True
        End If
        If thepicname = "phoenix_02" Then
            phoenix = True
        End If
        If thepicname = "phoenix_03" Then
            phoenix = True
        End If
        If thepicname = "phoenix_04" Then
            phoenix = True
        End If
        If thepicname = "phoenix_05" Then
            phoenix = True
        End If
        If thepicname = "phoenix_06" Then
            phoenix = True
        End If
        If thepicname = "phoenix_07" Then
            phoenix = True
        End If
        If thepicname = "phoenix_08" Then
            phoenix = True
        End If
        If thepicname = "phoenix_09" Then
            phoenix = True
        End If
        If thepicname = "phoenix_010" Then
            phoenix = True
        End If
        If thepicname = "phoenix_011" Then
            ' "phoenix_012" has no block, so the phoenix group ends at item 11.
            phoenix = True
        End If
        ' Pictures prefixed "winteroffensive_" set winoff, numbered 1 to 11 with no leading zero.
        If thepicname = "winteroffensive_1" Then
            ' "winteroffensive_01" matches nothing. This group switches back to unpadded numbers
            ' right after the padded phoenix group, so the two naming styles must not be mixed
            ' when adding entries.
            winoff = True
        End If
        If thepicname = "winteroffensive_2" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_3" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_4" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_5" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_6" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_7" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_8" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_9" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_10" Then
            winoff = True
        End If
        If thepicname = "winteroffensive_11" Then
            ' "winteroffensive_12" has no block. "winoff_1" also matches nothing, because only the
            ' long prefix is tested.
            winoff = True
        End If
        ' Breakout runs from "breakout_1" to "breakout_12".
        If thepicname = "breakout_1" Then
            ' "breakout_01" matches nothing. The group is unpadded and runs to twelve.
            breakout = True
        End If
        If thepicname = "breakout_2" Then
            breakout = True
        End If
        If thepicname = "breakout_3" Then
            breakout = True
        End If
        If thepicname = "breakout_4" Then
            breakout = True
        End If
        If thepicname = "breakout_5" Then
            breakout = True
        End If
        If thepicname = "breakout_6" Then
            breakout = True
        End If
        If thepicname = "breakout_7" Then
            breakout = True
        End If
        If thepicname = "breakout_8" Then
            breakout = True
        End If
        If thepicname = "breakout_9" Then
            breakout = True
        End If
        If thepicname = "breakout_10" Then
            breakout = True
        End If
        If thepicname = "breakout_11" Then
            breakout = True
        End If
        If thepicname = "breakout_12" Then
            ' "breakout_13" has no block.
            breakout = True
        End If
        ' Bravo runs from "bravo_1" to "bravo_13".
        If thepicname = "bravo_1" Then
            ' "bravo_01" matches nothing. Items take the plain number.
            bravo = True
        End If
        If thepicname = "bravo_2" Then
            bravo = True
        End If
        If thepicname = "bravo_3" Then
            bravo = True
        End If
        If thepicname = "bravo_4" Then
            bravo = True
        End If
        If thepicname = "bravo_5" Then
            bravo = True
        End If
        If thepicname = "bravo_6" Then
            bravo = True
        End If
        If thepicname = "bravo_7" Then
            bravo = True
        End If
        If thepicname = "bravo_8" Then
            bravo = True
        End If
        If thepicname = "bravo_9" Then
            bravo = True
        End If
        If thepicname = "bravo_10" Then
            bravo = True
        End If
        If thepicname = "bravo_11" Then
            bravo = True
        End If
        If thepicname = "bravo_12" Then
            bravo = True
        End If
        If thepicname = "bravo_13" Then
            ' "bravo_14" has no block and leaves bravo unchanged.
            bravo = True
        End If
        ' Pictures use the short prefix "van_" but set vanguard, numbered 1 to 12.
        If thepicname = "van_1" Then
            ' "vanguard_1" matches nothing. Only the short "van_" prefix reaches this flag.
            vanguard = True
        End If
        If thepicname = "van_2" Then
            vanguard = True
        End If
        If thepicname = "van_3" Then
            vanguard = True
        End If
        If thepicname = "van_4" Then
            vanguard = True
        End If
        If thepicname = "van_5" Then
            vanguard = True
        End If
        If thepicname = "van_6" Then
            vanguard = True
        End If
        If thepicname = "van_7" Then
            vanguard = True
        End If
        If thepicname = "van_8" Then
            vanguard = True
        End If
        If thepicname = "van_9" Then
            vanguard = True
        End If
        If thepicname = "van_10" Then
            vanguard = True
        End If
        If thepicname = "van_11" Then
            vanguard = True
        End If
        If thepicname = "van_12" Then
            ' "van_13" has no block.
            vanguard = True
        End If

        ' The "chroma_" names, 1 to 12, set chroma. They are disjoint from the "chroma2_" names
        ' above, because whole-name matching keeps "chroma_1" and "chroma2_1" apart.
        If thepicname = "chroma_1" Then
            ' "chroma_1" sets chroma only. It is the last group, so for "chroma_1" all 268 earlier
            ' comparisons fail before this one passes.
            chroma = True
        End If
        If thepicname = "chroma_2" Then
            chroma = True
        End If
        If thepicname = "chroma_3" Then
            chroma = True
        End If
        If thepicname = "chroma_4" Then
            chroma = True
        End If
        If thepicname = "chroma_5" Then
            chroma = True
        End If
        If thepicname = "chroma_6" Then
            chroma = True
        End If
        If thepicname = "chroma_7" Then
            chroma = True
        End If
        If thepicname = "chroma_8" Then
            chroma = True
        End If
        If thepicname = "chroma_9" Then
            chroma = True
        End If
        If thepicname = "chroma_10" Then
            chroma = True
        End If
        If thepicname = "chroma_11" Then
            chroma = True
        End If
        If thepicname = "chroma_12" Then
            ' After this block the method returns with no fallback branch, log or error. An
            ' unmatched name leaves no trace except that every flag keeps its earlier value.
            chroma = True
        End If
    End Sub
End Class
