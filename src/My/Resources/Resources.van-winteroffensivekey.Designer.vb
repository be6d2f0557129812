Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vanguardcase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vanguardcase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vanguardkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vanguardkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase2_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase2_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase3_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase3_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wepcase9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wepcase9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensive_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensive_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property winteroffensivekey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("winteroffensivekey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
