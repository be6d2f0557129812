Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hunt9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hunt9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsman_09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsman_09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsmancase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsmancase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property huntsmankey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntsmankey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property improvedcontract() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("improvedcontract", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inferno_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inferno_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_drop() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_drop", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_drop1_common() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_drop1_common", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_drop2_uncommon() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_drop2_uncommon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_drop3_rare() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_drop3_rare", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_drop4_mythical() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_drop4_mythical", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_drop5_legendary() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_drop5_legendary", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property item_paper_pickup() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("item_paper_pickup", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property itempurchased() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("itempurchased", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karam9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karam9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lockedcheevo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lockedcheevo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m9bay9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m9bay9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property market_breakoutkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("market_breakoutkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property market_huntsmankey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("market_huntsmankey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property market_phoenixkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("market_phoenixkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property market_vanguardkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("market_vanguardkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property market_winterkey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("market_winterkey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_ar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_ar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_ar_nothover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_ar_nothover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_casual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_casual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_casual_nothover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_casual_nothover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_classic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_classic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_classic_nothover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_classic_nothover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_dm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_dm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matchesbutton_dm_nothover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matchesbutton_dm_nothover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mirage_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mirage_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property newbg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("newbg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property newbg_unlocking() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("newbg_unlocking", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property overpass_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("overpass_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
