Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_inferno_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_inferno_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_mirage_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_mirage_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_overpass_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_overpass_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadow_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadow_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_shadowdaggers_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_shadowdaggers_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrak_train_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrak_train_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbay19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbay19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakbravo_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbravo_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
