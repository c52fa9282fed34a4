Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("OBVOLIN.Resources", GetType(Resources).Assembly)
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
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _3GX_a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3GX_a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _3GX_c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3GX_c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _3GX_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3GX_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _3GX_page() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3GX_page", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _3GX_update_00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3GX_update_00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _3GX_update_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3GX_update_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _756a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_756a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _756x422a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_756x422a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _756x422b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_756x422b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _756x422c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_756x422c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _756x422d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_756x422d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _758a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_758a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _758x446a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_758x446a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _758x446b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_758x446b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _758x446c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_758x446c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _758x446d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_758x446d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760x470a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760x470a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760x470b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760x470b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760x470c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760x470c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _760x470d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_760x470d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _default() As String
            Get
                Return ResourceManager.GetString("_default", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property _on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property alim_01a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alim_01a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property alim_01b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alim_01b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property alim_01b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alim_01b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property alim_01c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alim_01c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property arev_01a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arev_01a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property arev_01b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arev_01b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property back_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property back_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property bird() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bird", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property BT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_02a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_02a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_04a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_04a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_05a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_05a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_06b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_06b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_06b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_06b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_07a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_07a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_msg_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_msg_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_msg_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_msg_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_msg_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_msg_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_msg_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_msg_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property ch_msg_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ch_msg_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property chicken() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chicken", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property clean_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clean_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Color300x10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Color300x10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Color340x10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Color340x10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Color500x10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Color500x10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property continue_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("continue_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property continue_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("continue_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property default_2() As String
            Get
                Return ResourceManager.GetString("default_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_01a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_01a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_01b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_01b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_02a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_02a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_02b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_02b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_03a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_03a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_04a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_04a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_04b11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_04b11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_04b21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_04b21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_05a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_05a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_05b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_05b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dir_05b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dir_05b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property dr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property eagle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eagle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property elim_01a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elim_01a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property elim_01b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elim_01b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property elim_02a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elim_02a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property elim_02b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elim_02b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property elim_02b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elim_02b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property elim_02c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("elim_02c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property erev_01a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("erev_01a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property erev_01b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("erev_01b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property gov_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gov_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_3gx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_3gx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_g07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_g07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_ggg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_ggg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_gov() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_gov", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_r01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_r01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property light_r02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("light_r02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property mode1_ggg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mode1_ggg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property mode2_ggg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mode2_ggg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Page_Background_null() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_Background_null", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Page_Background_null_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_Background_null_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property radio_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rev() As String
            Get
                Return ResourceManager.GetString("rev", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_00a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_00a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_01a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_01a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_01b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_01b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_01b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_01b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_02a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_02a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_02b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_02b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_02b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_02b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_03a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_03a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_03b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_03b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_04a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_04a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_04b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_04b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_04b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_04b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05a1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05a2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05a2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05c1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05c1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05c2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05c2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_05e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_05e", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06d1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06d1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06d2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06d2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06e", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06f1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06f1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_06f2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_06f2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_07a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_07a1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_07b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_07b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_07c1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_07c1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property rudder_07c2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rudder_07c2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_01b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_01b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_01c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_01c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_02b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_02b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_02c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_02c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_03b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_03b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_03c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_03c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_o", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property select_p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("select_p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Status_Green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Status_Green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Status_Red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Status_Red", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Status_Yellow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Status_Yellow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Style_20a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Style_20a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Style_20b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Style_20b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Style_20b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Style_20b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Style_30a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Style_30a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Style_30b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Style_30b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_30b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_30b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property Style_31a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Style_31a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_31b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_31b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_31b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_31b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_40a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_40a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_40b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_40b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_40b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_40b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_40c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_40c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_50a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_50a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_50b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_50b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_50b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_50b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_50c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_50c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_60a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_60a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_60b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_60b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_60b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_60b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_61a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_61a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_61b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_61b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_61b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_61b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_70a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_70a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_70b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_70b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_70b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_70b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_71a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_71a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_71b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_71b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property style_71b2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("style_71b2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property USB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("USB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property write_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("write_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Public ReadOnly Property write_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("write_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
