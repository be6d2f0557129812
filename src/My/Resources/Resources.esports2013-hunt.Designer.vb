Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2013_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2013_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_017", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esports2014_09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esports2014_09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportskey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportskey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportskey1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportskey1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esportswinter9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esportswinter9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchion_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchion_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchioncaseinv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchioncaseinv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchionkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchionkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchionkeyinv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchionkeyinv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falchionknifeinv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falchionknifeinv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property falknife_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falknife_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flip9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flip9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property goavatar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goavatar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gocase1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gocase1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gocase2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gocase2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gocase3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gocase3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gokey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gokey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gut9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gut9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
