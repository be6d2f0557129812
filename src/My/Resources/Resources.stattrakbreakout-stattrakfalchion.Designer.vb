Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property stattrakbreakout_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbreakout_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbreakout_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakbutt_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakbutt_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakchroma2_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakchroma2_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2013_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2013_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesports2014_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesports2014_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakesportswinter_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakesportswinter_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stattrakfalchion_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stattrakfalchion_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
