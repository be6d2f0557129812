Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalchion_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalchion_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalchion_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalchion_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalchion_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalchion_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakfalknife_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalknife_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakflip19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakflip19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakgut19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakgut19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhunt_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhunt_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakhuntsman_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakhuntsman_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakkaram19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakkaram19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
