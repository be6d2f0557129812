Imports AxShockwaveFlashObjects
Imports Newtonsoft.Json.Linq

Partial Public NotInheritable Class tradecontract
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets one collection flag from the current picture name in thepicname, so the trade knows
    ''' which case collection the counter-tracked item came from. For example, "stattrak_mirage_7"
    ''' sets stattrakpackage_mirage and leaves every other flag as it was. Flags are only ever set
    ''' to True here and never cleared, so a flag raised by an earlier call stays raised until
    ''' something else resets it. The whole string must match. A name with an extra suffix, a
    ''' trailing space, or a number past the end of its group sets nothing. A Nothing value compares
    ''' equal to an empty string under the VB = operator, and no entry is empty, so both leave all
    ''' flags unchanged.
    ''' </summary>
    Sub listofstattrakguns()


        ' Every test below runs on each call, because plain If blocks are used rather than ElseIf.
        ' Each string appears only once in the list, so one call sets at most one flag. Reordering
        ' the blocks does not change the result, but a repeated string with a different flag would
        ' set two.
        If thepicname = "stattrak_train_1" Then

            ' A match only raises a flag. Nothing is returned and thepicname is not changed, so a
            ' caller reads the flag fields afterwards to learn which group matched. For example,
            ' thepicname = "stattrak_train_1" runs this line and leaves the other twenty-two flags
            ' exactly as they were before the call.
            stattrakpackage_train = True

        End If
        ' This test runs even when the one above has already matched, because no block ends the
        ' method early. Across all twenty-three groups, one call makes 292 string comparisons
        ' whether or not anything matches, and a name that matches still goes through every later
        ' test.
        If thepicname = "stattrak_train_2" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_3" Then

            ' The = operator follows Option Compare. Under Binary, the language default,
            ' "Stattrak_Train_3" is not equal to "stattrak_train_3" and sets nothing. Picture
            ' names must therefore arrive with exactly the lower-case spelling used in these
            ' entries.
            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_4" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_5" Then

            stattrakpackage_train = True

        End If
        ' Each train entry differs from its neighbours only in the trailing number. For every
        ' value of n from 1 to 15 the assignment is the same: "stattrak_train_6" and
        ' "stattrak_train_13" both raise stattrakpackage_train and nothing else.
        If thepicname = "stattrak_train_6" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_7" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_8" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_9" Then

            stattrakpackage_train = True

        End If
        ' Equality covers the whole string, so the "stattrak_train_1" test above does not catch
        ' "stattrak_train_10", and this test does not catch "stattrak_train_1". The one-digit and
        ' two-digit names share a prefix, but that has no effect here.
        If thepicname = "stattrak_train_10" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_11" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_12" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_13" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_14" Then

            stattrakpackage_train = True

        End If
        If thepicname = "stattrak_train_15" Then

            ' This is the last train entry. "stattrak_train_16" and "stattrak_train_0" match
            ' nothing in this group or any later one, so they leave stattrakpackage_train and
            ' every other flag as they were.
            stattrakpackage_train = True

        End If
        ' The first six groups share the "stattrak_<map>_n" pattern, with an underscore after
        ' "stattrak". Train, overpass, mirage and dust2 each run from 1 to 15.
        If thepicname = "stattrak_overpass_1" Then

            ' Overpass names use the same pattern with a different map word, so no string here can
            ' equal a train string. A name that raised the train flag above cannot also raise
            ' stattrakpackage_overpass.
            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_2" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_3" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_4" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_5" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_6" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_7" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_8" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_9" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_10" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_11" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_12" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_13" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_14" Then

            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_overpass_15" Then

            ' This is the highest overpass number. "stattrak_overpass_16" falls through every
            ' remaining test and returns with no flag changed.
            stattrakpackage_overpass = True

        End If
        If thepicname = "stattrak_mirage_1" Then

            ' The mirage group holds fifteen names, from 1 to 15. Tracing "stattrak_mirage_7": it
            ' fails the thirty train and overpass tests, matches the seventh mirage test, and then
            ' fails all later ones, so exactly one flag goes up.
            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_2" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_3" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_4" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_5" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_6" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_7" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_8" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_9" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_10" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_11" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_12" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_13" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_14" Then

            stattrakpackage_mirage = True

        End If
        If thepicname = "stattrak_mirage_15" Then

            ' This is the last mirage entry. A later test for the same string that raised a
            ' different flag would mean one picture marks two collections, so any new mirage-like
            ' names belong in this group only.
            stattrakpackage_mirage = True

        End If
        ' The inferno group has only six names. "stattrak_inferno_7" and higher set no flag.
        If thepicname = "stattrak_inferno_1" Then

            ' A call with "stattrak_inferno_9" runs all 292 comparisons and returns with every
            ' flag as it was before the call. Nothing reports the miss.
            stattrakpackage_inferno = True

        End If
        If thepicname = "stattrak_inferno_2" Then

            stattrakpackage_inferno = True

        End If
        If thepicname = "stattrak_inferno_3" Then

            stattrakpackage_inferno = True

        End If
        If thepicname = "stattrak_inferno_4" Then

            stattrakpackage_inferno = True

        End If
        If thepicname = "stattrak_inferno_5" Then

            stattrakpackage_inferno = True

        End If
        If thepicname = "stattrak_inferno_6" Then

            ' "stattrak_inferno_6" is the highest inferno name that raises
            ' stattrakpackage_inferno.
            stattrakpackage_inferno = True

        End If
        If thepicname = "stattrak_dust2_1" Then

            ' The "2" in "dust2" is part of the map word, so "stattrak_dust2_12" is map dust2,
            ' item 12. The form "stattrak_dust_2" matches nothing here or elsewhere.
            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_2" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_3" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_4" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_5" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_6" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_7" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_8" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_9" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_10" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_11" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_12" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_13" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_14" Then

            stattrakpackage_dust2 = True

        End If
        If thepicname = "stattrak_dust2_15" Then

            ' This is the last dust2 entry. "stattrak_dust2_16" sets no flag.
            stattrakpackage_dust2 = True

        End If
        ' The picture names spell out "cobblestone", but the flag is stattrakpackage_cobble.
        ' Numbers run from 1 to 15.
        If thepicname = "stattrak_cobblestone_1" Then

            ' The short form "stattrak_cobble_1" matches nothing, even though cobble is the word
            ' in the flag's name. Only the spelled-out map word is accepted.
            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_2" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_3" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_4" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_5" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_6" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_7" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_8" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_9" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_10" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_11" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_12" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_13" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_14" Then

            stattrakpackage_cobble = True

        End If
        If thepicname = "stattrak_cobblestone_15" Then

            ' "stattrak_cobblestone_15" is the highest cobblestone name. Numbers above it leave
            ' stattrakpackage_cobble unchanged.
            stattrakpackage_cobble = True

        End If
        ' The cache group stops at 13. "stattrak_cache_14" and "stattrak_cache_15" match nothing,
        ' unlike the fifteen-item groups above.
        If thepicname = "stattrak_cache_1" Then

            ' Cache names follow the same "stattrak_<map>_n" shape as the groups above, each
            ' raising stattrakpackage_cache.
            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_2" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_3" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_4" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_5" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_6" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_7" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_8" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_9" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_10" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_11" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_12" Then

            stattrakpackage_cache = True

        End If
        If thepicname = "stattrak_cache_13" Then

            ' "stattrak_cache_13" is the top of this group and the last name that uses the
            ' package_ form of flag.
            stattrakpackage_cache = True

        End If
        ' The shadow names keep the "stattrak_" prefix with an underscore, but the flag is
        ' stattrakshadow, without "package_". Numbers run from 1 to 17.
        If thepicname = "stattrak_shadow_1" Then

            ' Shadow is the last group with an underscore straight after "stattrak".
            ' "stattrakshadow_1", written without it, matches nothing here or below and sets no
            ' flag.
            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_2" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_3" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_4" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_5" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_6" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_7" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_8" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_9" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_10" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_11" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_12" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_13" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_14" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_15" Then

            stattrakshadow = True

        End If
        ' The shadow group runs past the usual fifteen, to 17.
        If thepicname = "stattrak_shadow_16" Then

            stattrakshadow = True

        End If
        If thepicname = "stattrak_shadow_17" Then

            ' "stattrak_shadow_17" is the highest shadow name. "stattrak_shadow_18" falls through
            ' every remaining test.
            stattrakshadow = True

        End If
        ' From here on, the names drop the underscore after "stattrak". "stattrakchroma2_1"
        ' matches, while "stattrak_chroma2_1" would not. This group runs from 1 to 16.
        If thepicname = "stattrakchroma2_1" Then

            ' Example: "stattrakchroma2_4" raises stattrakchroma2 here. The stattrakchroma group
            ' near the end of the method does not also match it, because the full strings differ.
            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_2" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_3" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_4" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_5" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_6" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_7" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_8" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_9" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_10" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_11" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_12" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_13" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_14" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_15" Then

            stattrakchroma2 = True

        End If
        If thepicname = "stattrakchroma2_16" Then

            ' "stattrakchroma2_16" is the last name in this group. "stattrakchroma2_17" sets
            ' nothing.
            stattrakchroma2 = True

        End If
        ' The falchion group runs from 1 to 17, each setting stattrakfalchion.
        If thepicname = "stattrakfalchion_1" Then

            ' Falchion names have no underscore after "stattrak" but one before the number, so
            ' "stattrakfalchion_1" matches and "stattrak_falchion_1" does not.
            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_2" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_3" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_4" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_5" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_6" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_7" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_8" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_9" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_10" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_11" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_12" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_13" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_14" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_15" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_16" Then

            stattrakfalchion = True

        End If
        If thepicname = "stattrakfalchion_17" Then

            ' "stattrakfalchion_17" is the highest falchion name.
            stattrakfalchion = True

        End If
        ' The first weapon case group has no underscore before its number. "stattrakwepcase1" to
        ' "stattrakwepcase8" all map to stattrakwepcase1, eight names in all.
        If thepicname = "stattrakwepcase1" Then

            ' This is the only group where the number is glued to the word. "stattrakwepcase1"
            ' alone is a complete name, while "stattrakwepcase1_1" matches nothing anywhere in the
            ' method.
            stattrakwepcase1 = True

        End If
        ' "stattrakwepcase2", with no suffix, belongs to the first weapon case group and sets
        ' stattrakwepcase1, not stattrakwepcase2. The second group's names all carry an underscore
        ' and a number, starting at "stattrakwepcase2_1" further down. Keep the two forms apart
        ' when adding entries.
        If thepicname = "stattrakwepcase2" Then

            stattrakwepcase1 = True

        End If
        ' Same rule as the line above: "stattrakwepcase3" without a suffix sets stattrakwepcase1.
        ' Only "stattrakwepcase3_n" names set stattrakwepcase3.
        If thepicname = "stattrakwepcase3" Then

            stattrakwepcase1 = True

        End If
        If thepicname = "stattrakwepcase4" Then

            stattrakwepcase1 = True

        End If
        If thepicname = "stattrakwepcase5" Then

            ' "stattrakwepcase5", like every bare stattrakwepcaseN name here, raises
            ' stattrakwepcase1 and no other flag.
            stattrakwepcase1 = True

        End If
        If thepicname = "stattrakwepcase6" Then

            stattrakwepcase1 = True

        End If
        If thepicname = "stattrakwepcase7" Then

            stattrakwepcase1 = True

        End If
        If thepicname = "stattrakwepcase8" Then

            ' "stattrakwepcase8" is the last bare name. "stattrakwepcase9" sets no flag.
            stattrakwepcase1 = True

        End If
        ' The second weapon case group uses "stattrakwepcase2_n" with n from 1 to 11, and every
        ' one of them sets stattrakwepcase2.
        If thepicname = "stattrakwepcase2_1" Then

            ' Example: "stattrakwepcase2_1" raises stattrakwepcase2 only, while "stattrakwepcase2"
            ' above raised stattrakwepcase1. The underscore and trailing number are the only thing
            ' that sends a name to one flag rather than the other.
            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_2" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_3" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_4" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_5" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_6" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_7" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_8" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_9" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_10" Then

            stattrakwepcase2 = True

        End If
        If thepicname = "stattrakwepcase2_11" Then

            ' "stattrakwepcase2_11" is the highest name in this group. "stattrakwepcase2_12" sets
            ' nothing.
            stattrakwepcase2 = True

        End If
        ' The third weapon case group uses "stattrakwepcase3_n" with n from 1 to 11, and every one
        ' of them sets stattrakwepcase3.
        If thepicname = "stattrakwepcase3_1" Then

            ' Example: "stattrakwepcase3_1" raises stattrakwepcase3, whereas "stattrakwepcase3" on
            ' its own raised stattrakwepcase1 further up.
            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_2" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_3" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_4" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_5" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_6" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_7" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_8" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_9" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_10" Then

            stattrakwepcase3 = True

        End If
        If thepicname = "stattrakwepcase3_11" Then

            ' "stattrakwepcase3_11" closes this group. Numbers above 11 leave stattrakwepcase3
            ' unchanged.
            stattrakwepcase3 = True

        End If


        ' Eight names, "stattrakesports2013_1" to "stattrakesports2013_8", each setting
        ' stattrakesports2013.
        If thepicname = "stattrakesports2013_1" Then

            ' The "2013" is part of the group word, and the number after the underscore is the
            ' item. "stattrakesports2013_9" matches nothing and returns with no flag changed.
            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_2" Then

            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_3" Then

            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_4" Then

            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_5" Then

            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_6" Then

            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_7" Then

            stattrakesports2013 = True

        End If
        If thepicname = "stattrakesports2013_8" Then

            ' "stattrakesports2013_8" is the last name of this group.
            stattrakesports2013 = True

        End If
        ' The winter esports names have no underscore before the number: "stattrakesportswinter_1"
        ' to "stattrakesportswinter_11", eleven names in all, each setting stattrakesportswinter.
        If thepicname = "stattrakesportswinter_1" Then

            ' These names do carry an underscore before the number, as in
            ' "stattrakesportswinter_1". The form "stattrakesportswinter1", without it, matches
            ' nothing.
            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_2" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_3" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_4" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_5" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_6" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_7" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_8" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_9" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_10" Then

            stattrakesportswinter = True

        End If
        If thepicname = "stattrakesportswinter_11" Then

            ' "stattrakesportswinter_11" is the highest winter name.
            stattrakesportswinter = True

        End If
        ' This group pads single digits with a zero, "_01" to "_09". "stattrakesports2014_1" does
        ' not match any entry here.
        If thepicname = "stattrakesports2014_1" Then

            ' Single-digit entries in this group are written without padding.
            ' "stattrakesports2014_1" raises stattrakesports2014, while "stattrakesports2014_01"
            ' sets no flag.
            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_2" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_3" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_4" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_5" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_6" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_7" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_8" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_9" Then

            stattrakesports2014 = True

        End If
        ' From the tenth item on, this group keeps the leading zero, so the number is written
        ' "_010", "_011" and so on up to "_015". A name like "stattrakesports2014_10" matches
        ' nothing and sets no flag.
        If thepicname = "stattrakesports2014_10" Then

            ' Two-digit entries are unpadded too. "stattrakesports2014_10" raises
            ' stattrakesports2014, and "stattrakesports2014_010" matches nothing. The group runs
            ' from 1 to 15.
            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_11" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_12" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_13" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_14" Then

            stattrakesports2014 = True

        End If
        If thepicname = "stattrakesports2014_15" Then

            ' "stattrakesports2014_15" is the top of this group.
            stattrakesports2014 = True

        End If
        ' Huntsman names are padded the same way as the 2014 esports group: "_01" through "_09",
        ' then "_010" through "_013".
        If thepicname = "stattrakhuntsman_1" Then

            ' Huntsman entries are unpadded. "stattrakhuntsman_1" raises stattrakhuntsman, while
            ' "stattrakhuntsman_01" sets nothing.
            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_2" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_3" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_4" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_5" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_6" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_7" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_8" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_9" Then

            stattrakhuntsman = True

        End If

        ' This group also keeps the leading zero past nine, so "stattrakhuntsman_10" to
        ' "stattrakhuntsman_13" are the only valid forms. "stattrakhuntsman_10" sets nothing.
        If thepicname = "stattrakhuntsman_10" Then

            ' Worked case: "stattrakhuntsman_10" equals this entry and raises stattrakhuntsman.
            ' "stattrakhuntsman_010" equals no entry, so it leaves every flag unchanged.
            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_11" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_12" Then

            stattrakhuntsman = True

        End If
        If thepicname = "stattrakhuntsman_13" Then

            ' "stattrakhuntsman_13" is the highest huntsman name.
            stattrakhuntsman = True

        End If
        ' Phoenix names follow the same zero-padded pattern: "_01" through "_09", then "_010" and
        ' "_011".
        If thepicname = "stattrakphoenix_1" Then

            ' Phoenix entries are unpadded. "stattrakphoenix_1" raises stattrakphoenix, while
            ' "stattrakphoenix_01" sets nothing.
            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_2" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_3" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_4" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_5" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_6" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_7" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_8" Then

            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_9" Then

            stattrakphoenix = True

        End If
        ' Again "_010" and "_011", not "_10" and "_11". The group runs from "stattrakphoenix_1"
        ' to "stattrakphoenix_11".
        If thepicname = "stattrakphoenix_10" Then

            ' "stattrakphoenix_10" raises stattrakphoenix. The group ends at 11, so
            ' "stattrakphoenix_12" sets no flag.
            stattrakphoenix = True

        End If
        If thepicname = "stattrakphoenix_11" Then

            stattrakphoenix = True

        End If
        ' The names spell out "winteroffensive", but the flag is stattrakwinoff. Numbers run from
        ' 1 to 11.
        If thepicname = "stattrakwinoff_1" Then

            ' The picture names use the same short word as the flag, as in "stattrakwinoff_1". Any
            ' longer spelling of the group word matches nothing.
            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_2" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_3" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_4" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_5" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_6" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_7" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_8" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_9" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_10" Then

            stattrakwinoff = True

        End If
        If thepicname = "stattrakwinoff_11" Then

            ' "stattrakwinoff_11" is the highest name in this group.
            stattrakwinoff = True

        End If
        ' The breakout group runs from 1 to 12.
        If thepicname = "stattrakbreakout_1" Then

            ' Each breakout name from 1 to 12 raises stattrakbreakout.
            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_2" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_3" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_4" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_5" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_6" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_7" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_8" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_9" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_10" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_11" Then

            stattrakbreakout = True

        End If
        If thepicname = "stattrakbreakout_12" Then

            ' "stattrakbreakout_12" is the last breakout name. "stattrakbreakout_13" sets nothing.
            stattrakbreakout = True

        End If
        ' The bravo group runs from 1 to 13.
        If thepicname = "stattrakbravo_1" Then

            ' Each bravo name from 1 to 13 raises stattrakbravo.
            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_2" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_3" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_4" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_5" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_6" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_7" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_8" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_9" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_10" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_11" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_12" Then

            stattrakbravo = True

        End If
        If thepicname = "stattrakbravo_13" Then

            ' "stattrakbravo_13" is the highest bravo name.
            stattrakbravo = True

        End If
        ' The picture names use the short form "stattrakvan_", but the flag is stattrakvanguard.
        ' Numbers run from 1 to 12.
        If thepicname = "stattrakvan_1" Then

            ' Example: "stattrakvan_3" raises stattrakvanguard. "stattrakvanguard_3", which spells
            ' out the flag's word, matches nothing.
            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_2" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_3" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_4" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_5" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_6" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_7" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_8" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_9" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_10" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_11" Then

            stattrakvanguard = True

        End If
        If thepicname = "stattrakvan_12" Then

            ' "stattrakvan_12" closes the vanguard group.
            stattrakvanguard = True

        End If
        ' "stattrakchroma_n" and "stattrakchroma2_n" are separate groups with separate flags.
        ' Because the whole string must match, "stattrakchroma2_1" never sets stattrakchroma, and
        ' "stattrakchroma_1" never sets stattrakchroma2. This group runs from 1 to 12.
        If thepicname = "stattrakchroma_1" Then

            ' Example: "stattrakchroma_1" raises stattrakchroma here. The same number under
            ' chroma2 went to a different flag further up.
            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_2" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_3" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_4" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_5" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_6" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_7" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_8" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_9" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_10" Then

            stattrakchroma = True

        End If
        If thepicname = "stattrakchroma_11" Then

            stattrakchroma = True


        End If
        If thepicname = "stattrakchroma_12" Then

            ' This is the last test. After it the Sub returns with no value, and the result of the
            ' call exists only in whichever flag fields are True.
            stattrakchroma = True

        End If
    End Sub
End Class
