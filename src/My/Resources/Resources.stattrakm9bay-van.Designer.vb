Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakm9bay19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakm9bay19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakphoenix_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakphoenix_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakvan_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakvan_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase2_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase2_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase3_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase3_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwepcase9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwepcase9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stattrakwinoff_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakwinoff_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property steammarketbanner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("steammarketbanner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property support() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("support", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property train_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("train_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property van_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("van_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
