Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  用于检索本地化字符串等的强类型资源类
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  返回此类使用的缓存的 ResourceManager 实例。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SharedState.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  使用此强类型资源类，为所有资源查找
        '''  重写当前线程的 CurrentUICulture 属性。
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
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_head_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_head_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_cut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_cut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_face() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_face", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_flirtationface() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_flirtationface", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_font() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_font", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_inputassist() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_inputassist", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_more() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_more", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_register() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_register", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_richface() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_richface", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_screen1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_screen1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_screen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_screen2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_sendpic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_sendpic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property aio_quickbar_twitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aio_quickbar_twitter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property AIO_SetBtn_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AIO_SetBtn_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property AIO_SetBtn_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AIO_SetBtn_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property AIO_SetBtn_highlight_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AIO_SetBtn_highlight_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property AIO_SetBtn_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AIO_SetBtn_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property all_inside_bkg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("all_inside_bkg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property allbtn_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allbtn_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property allbtn_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("allbtn_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Drawing.Icon 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Arzo_Icons_Icon_96() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Arzo_Icons_Icon_96", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property away__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("away__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property back7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property BackPalace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BackPalace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_close_disable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_close_disable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_close_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_close_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_close_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_close_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_max_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_max_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_max_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_max_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_max_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_max_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_mini_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_mini_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_mini_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_mini_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_mini_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_mini_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_restore_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_restore_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_restore_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_restore_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_restore_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_restore_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_set_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_set_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_set_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_set_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_set_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_set_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_Skin_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_Skin_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_Skin_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_Skin_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property btn_Skin_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_Skin_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property busy__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("busy__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property button_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property button_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property button_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property checkbox_hightlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkbox_hightlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property checkbox_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkbox_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property checkbox_pushed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkbox_pushed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property checkbox_tick_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkbox_tick_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property checkbox_tick_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkbox_tick_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property checkbox_tick_pushed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkbox_tick_pushed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_back", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_back_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_back_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_back_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_back_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_left_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_left_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_left_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_left_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_right_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_right_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property corner_right_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corner_right_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property duozhanghao1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duozhanghao1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property duozhanghao2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duozhanghao2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property duozhanghao3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duozhanghao3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property duozhanghao4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duozhanghao4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property duozhanghao5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duozhanghao5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property duozhanghao6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duozhanghao6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property frameBorderEffect_mouseDownDraw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("frameBorderEffect_mouseDownDraw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property frameBorderEffect_normalDraw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("frameBorderEffect_normalDraw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property imgRjp_BackgroundImage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgRjp_BackgroundImage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property imoffline__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imoffline__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property imonline__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imonline__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property invisible__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("invisible__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property login_inputbtn_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("login_inputbtn_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property login_inputbtn_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("login_inputbtn_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property login_inputbtn_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("login_inputbtn_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property menu_btn_highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("menu_btn_highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property menu_btn_normal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("menu_btn_normal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property menu_check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("menu_check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property mima() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mima", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property mima_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mima_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property mima_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mima_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property mute__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mute__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Norml() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Norml", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property pictureBox1_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pictureBox1_Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property Qme__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Qme__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property spin_normal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spin_normal_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property texture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("texture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property texture2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("texture2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property texture3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("texture3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property ToolbarBtnDown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToolbarBtnDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property ToolbarBtnNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToolbarBtnNormal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property zhuce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zhuce", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property zhuce_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zhuce_hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查找类似 System.Drawing.Bitmap 的 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property zhuce_press() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zhuce_press", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
