Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_cache() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_cache", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_cobblestone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_cobblestone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_dust2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_dust2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_inferno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_inferno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_mirage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_mirage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_overpass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_overpass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property package_train() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("package_train", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenix_09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenix_09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenixcase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenixcase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phoenixkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phoenixkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property scroll1111() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("scroll1111", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadow_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadow_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowcase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowcase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowdaggers_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdaggers_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowkey1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowkey1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sold_gun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sold_gun", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property startup() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("startup", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cache_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cache_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_cobblestone_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_cobblestone_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_dust2_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_dust2_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_inferno_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_inferno_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_inferno_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_inferno_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_inferno_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_inferno_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_inferno_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_inferno_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_inferno_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_inferno_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
