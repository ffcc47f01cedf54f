Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  کلاس منبع سریع سازی، نظیر نگاشت رشته ای برای جستجوی منابع و غیره.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  بازگرداندن نمونه ResourceManager به کار برده شده توسط این کلاس.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("dbiTabsDemo.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  با استفاده از این ویژگی CurrentUICulture Thread جاری تمام 
        '''  منبع را توسط که بازگردانی می شود.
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
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Accounts32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Accounts32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Calendar2007Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calendar2007Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Contacts2007Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Contacts2007Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Devices32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Devices32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property ExcelFolder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExcelFolder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property FolderSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FolderSmall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Items2007Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Items2007Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Mail2007Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mail2007Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property NetworkInternet32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NetworkInternet32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Personaliztion32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Personaliztion32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property SCNetLogo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCNetLogo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property System32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("System32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property Tasks2007Small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tasks2007Small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  نگاشت بازیابی تصویر محلی‌سازی شده
        '''</summary>
        Friend ReadOnly Property TimeLanguage32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TimeLanguage32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
