Option Strict On
Option Explicit On

Namespace PdfSplitMerge.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module AppResources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(Global.Strings.StringDecoder.Decode(0), GetType(AppResources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(62), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cancel_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(84), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close_window_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(110), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collapse_arrow_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(148), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(190), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete_document_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(216), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property double_down_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(260), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property double_left_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(296), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property double_right_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(332), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property double_up_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(370), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property end_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(402), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expand_arrow_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(422), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property forward_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(460), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property Icon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(488), resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property LicenseAgreement() As String
            Get
                Return ResourceManager.GetString(Global.Strings.StringDecoder.Decode(500), resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ok_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(536), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property PdfSplitMerge() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(554), resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property restart_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(584), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property skip_to_start_16px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(Global.Strings.StringDecoder.Decode(612), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
