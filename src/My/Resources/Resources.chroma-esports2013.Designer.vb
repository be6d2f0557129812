Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2caseinv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2caseinv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2caseinv1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2caseinv1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2key() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2key", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chroma2keyinv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chroma2keyinv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chromacasestore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chromacasestore", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chromakey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chromakey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chromekeystore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chromekeystore", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cobblestone_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cobblestone_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_profile_rank_level9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_profile_rank_level9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_rank_level20locked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_rank_level20locked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_ranklevel40locked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_ranklevel40locked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Csgo_service_medal_2015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Csgo_service_medal_2015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property csgo_ui_contract_seal() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("csgo_ui_contract_seal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property csgo_ui_store_rollover() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("csgo_ui_store_rollover", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property csgobg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("csgobg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property csgokey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("csgokey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dust2_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dust2_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
