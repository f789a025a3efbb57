Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Eurojackpot_3000.Resources", GetType(Resources).Assembly)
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
        '''  Looks up a localized string similar to &lt;?xml version=&quot;1.0&quot; encoding=&quot;utf-8&quot; ?&gt;
        '''&lt;Main&gt;
        '''  &lt;CollectionElement&gt;
        '''    &lt;Key&gt;formSistemaClassico&lt;/Key&gt;
        '''    &lt;Item&gt;
        '''      &lt;Key&gt;SistemaClassico&lt;/Key&gt;
        '''      &lt;value&gt;Classic System&lt;/value&gt;
        '''    &lt;/Item&gt;
        '''    &lt;Item&gt;
        '''      &lt;Key&gt;Nome sistema&lt;/Key&gt;
        '''      &lt;value&gt;System name&lt;/value&gt;
        '''    &lt;/Item&gt;
        '''    &lt;Item&gt;
        '''      &lt;Key&gt;Numero concorso&lt;/Key&gt;
        '''      &lt;value&gt;Competition number&lt;/value&gt;
        '''    &lt;/Item&gt;
        '''    &lt;Item&gt;
        '''      &lt;Key&gt;Concorso&lt;/Key&gt;
        '''      &lt;value&gt;Competition&lt;/value&gt;
        '''    &lt;/Item&gt;
        '''    &lt;Item&gt;
        '''      &lt;Key&gt;Molt. contrazioni&lt;/Key&gt;
        '''      &lt;value&gt;Compress.m [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property Common_en() As String
            Get
                Return ResourceManager.GetString("Common_en", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property euronumeri() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("euronumeri", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property euronumeri_over() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("euronumeri_over", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property euronumeri_select() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("euronumeri_select", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property euronumeri_void() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("euronumeri_void", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formCondizioni_blue_180x25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formCondizioni_blue_180x25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formCondizioni_grigio_180x25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formCondizioni_grigio_180x25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formCondizioni_rosso_180x25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formCondizioni_rosso_180x25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property formCondizioni_verde_180x25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formCondizioni_verde_180x25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logo_eurojackpot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_eurojackpot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_dis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_dis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_dis_void() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_dis_void", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_fix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_fix", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_fix_void() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_fix_void", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_over() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_over", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_select() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_select", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeri_void() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeri_void", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
