Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Raven_Cleanup.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _1440090854_check() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090854_check", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090885_free_29() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090885_free_29", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090889_free_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090889_free_29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090891_check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090891_check", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090900_home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090900_home", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090904_home() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090904_home", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090906_save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090906_save", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090909_save() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090909_save", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090912_computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090912_computer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090915_computer() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090915_computer", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090918_folder_close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090918_folder_close", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090921_folder_close() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090921_folder_close", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090923_download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090923_download", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090926_download() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090926_download", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090930_login() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090930_login", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090940_login() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090940_login", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090944_logout() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090944_logout", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090946_logout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090946_logout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090951_list_alt() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090951_list_alt", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090953_list_alt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090953_list_alt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090961_ok_sign() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090961_ok_sign", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090963_ok_sign() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090963_ok_sign", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090968_gears() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090968_gears", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090970_gears() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090970_gears", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090976_download_alt() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090976_download_alt", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090978_download_alt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090978_download_alt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090987_info_sign() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090987_info_sign", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090989_info_sign() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090989_info_sign", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090992_box_open() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090992_box_open", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090994_box_open() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090994_box_open", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440090997_trash() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090997_trash", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440090999_trash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440090999_trash", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091008_lock() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091008_lock", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091010_lock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091010_lock", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091023_screenshot() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091023_screenshot", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091025_screenshot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091025_screenshot", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091030_shopping_cart() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091030_shopping_cart", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091031_shopping_cart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091031_shopping_cart", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091039_tag() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091039_tag", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091041_tag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091041_tag", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091056_basket() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091056_basket", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091058_basket() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091058_basket", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091061_router() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091061_router", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091063_router() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091063_router", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091080_cog() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091080_cog", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091082_cog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091082_cog", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091094_lock_alt() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091094_lock_alt", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091096_lock_alt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091096_lock_alt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091105_gift() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091105_gift", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091107_gift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091107_gift", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091115_anchor() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091115_anchor", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091117_anchor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091117_anchor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091122_warning_sign() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091122_warning_sign", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091124_warning_sign() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091124_warning_sign", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091155_bullhorn() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091155_bullhorn", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091157_bullhorn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091157_bullhorn", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091169_wrench() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091169_wrench", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091171_wrench() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091171_wrench", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091180_th() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091180_th", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091182_th() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091182_th", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091187_th_large() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091187_th_large", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091189_th_large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091189_th_large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091203_star() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091203_star", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091205_star() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091205_star", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091208_database() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091208_database", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091210_database() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091210_database", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091213_retweet() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091213_retweet", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091215_retweet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091215_retweet", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091219_qrcode() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091219_qrcode", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091221_qrcode() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091221_qrcode", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091230_exclamation_sign() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091230_exclamation_sign", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091232_exclamation_sign() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091232_exclamation_sign", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091242_comment() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091242_comment", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091245_comment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091245_comment", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091256_remove_sign() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091256_remove_sign", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091258_remove_sign() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091258_remove_sign", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091284_free_27() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091284_free_27", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091286_free_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091286_free_27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091289_free_14() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091289_free_14", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091291_free_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091291_free_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091294_free_09() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091294_free_09", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091296_free_09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091296_free_09", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091299_free_05() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091299_free_05", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091301_free_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091301_free_05", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091308_free_16() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091308_free_16", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091310_free_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091310_free_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091314_free_21() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091314_free_21", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091317_free_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091317_free_21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091324_free_32() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091324_free_32", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091326_free_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091326_free_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440091329_free_33() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091329_free_33", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440091331_free_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440091331_free_33", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440117129_icon_24_key() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440117129_icon_24_key", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440117141_icon_24_key() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440117141_icon_24_key", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440117396_free_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440117396_free_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374484_facebook() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374484_facebook", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374504_twitter() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374504_twitter", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374508_youtube2() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374508_youtube2", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374512_twitch() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374512_twitch", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374515_googleplus() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374515_googleplus", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374528_windows8() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374528_windows8", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374530_windows8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374530_windows8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374533_email() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374533_email", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374535_email() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374535_email", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374538_cloudapp() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374538_cloudapp", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _1440374540_cloudapp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374540_cloudapp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374759_facebook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374759_facebook", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374765_twitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374765_twitter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374767_youtube2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374767_youtube2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374775_twitch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374775_twitch", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1440374777_googleplus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1440374777_googleplus", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _687474703a2f2f692e696d6775722e636f6d2f56446449444f522e676966() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_687474703a2f2f692e696d6775722e636f6d2f56446449444f522e676966", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splashlogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("splashlogo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TTS_Loading_1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TTS_Loading_1_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
