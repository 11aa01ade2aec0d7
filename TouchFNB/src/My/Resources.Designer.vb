Namespace My.Resources

    ''' <summary>
    ''' The project's images, read from My/Resources.resx (placeholders in the Resources folder).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TouchFNB.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property A5Greenbox112x180() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A5Greenbox112x180", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A5Greenbox115x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A5Greenbox115x48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Account_Unverified() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Account_Unverified", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Account_Verified() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Account_Verified", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Administrator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Administrator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Arrow_D_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Arrow_D_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Arrow_Down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Arrow_Down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Arrow_U_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Arrow_U_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Arrow_Up() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Arrow_Up", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BackGround_blank() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BackGround_blank", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bankinrecon_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bankinrecon_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg_startScreen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg_startScreen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Big_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Big_logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blue_Button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Blue_Button", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bluebox112x180() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bluebox112x180", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box107x60___roundedgrey2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box107x60___roundedgrey2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box107x60___roundedwhite2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box107x60___roundedwhite2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box219x60___roundedwhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box219x60___roundedwhite", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box90x45___roundedblue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box90x45___roundedblue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box90x45___roundedgrey() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box90x45___roundedgrey", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BPOS_Incard_Button_Icon_Larger() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BPOS_Incard_Button_Icon_Larger", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BPOS_Incard_Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BPOS_Incard_Logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BPOS_Logo_Color() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BPOS_Logo_Color", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BPOS_PromotionAvailable_Full() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BPOS_PromotionAvailable_Full", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Fast_Forward() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Fast_Forward", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_First() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_First", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Last() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Last", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Rewind() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Rewind", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cancel_Document() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancel_Document", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel_order_80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel_order_80", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CaringLogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CaringLogo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cashcount_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cashcount_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property checkBal_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("checkBal_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Clipboard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Clipboard", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CPOSLogo_colour() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CPOSLogo_colour", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CPOSLogo_white() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CPOSLogo_white", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_60() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_60", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete_Database() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete_Database", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete_white_60() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete_white_60", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property den_white_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("den_white_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit_file_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit_file_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit_file_80_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit_file_80_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EldeNix_logo_transparent() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EldeNix_logo_transparent", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Error1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Error1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fasspay() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fasspay", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property file_preview_80_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_preview_80_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_Arrows() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder_Arrows", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property graybox112x180() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("graybox112x180", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_down_active() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_down_active", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_installer_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_installer_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_keyboard_white() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_keyboard_white", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_license_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_license_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_next_active() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_next_active", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_previous_active() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_previous_active", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iconclose() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iconclose", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_add_file_32_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_add_file_32_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_add_file_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_add_file_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_buy_upgrade_40_white() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_buy_upgrade_40_white", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_cancel_25_white() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_cancel_25_white", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_check_lock_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_check_lock_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_clear_symbol_45_grey() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_clear_symbol_45_grey", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_credit_card_80_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_credit_card_80_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_delete_24_grey() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_delete_24_grey", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_delete_80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_delete_80", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_down_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_down_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_file_preview_48_orange2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_file_preview_48_orange2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_get_cash_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_get_cash_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_key_2_60() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_key_2_60", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_list_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_list_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_Offline_50() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_Offline_50", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_Online_50() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_Online_50", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_refresh_80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_refresh_80", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_reserve_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_reserve_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_rewind_button_round_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_rewind_button_round_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_right_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_right_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_search_32_grey() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_search_32_grey", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_send_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_send_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_sort_down_8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_sort_down_8", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_supplier_orange_90() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_supplier_orange_90", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_time_card_80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_time_card_80", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_transaction_48_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_transaction_48_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_up_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_up_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Keyboard1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Keyboard1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property keyboardTransparent() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("keyboardTransparent", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MainCustomer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MainCustomer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Minus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property multiprinter_80_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("multiprinter_80_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Netprinter_Connected() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Netprinter_Connected", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property New_File() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New_File", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property opencounter_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("opencounter_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Panel_Settings() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Panel_Settings", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pinkbackground() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pinkbackground", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Plus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Plus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pointhist_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pointhist_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Presentation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Presentation", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property preview_white_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("preview_white_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_80_orange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_80_orange", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_white_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_white_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Printer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Printer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property profile_200() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("profile_200", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property profile_Birthday_200() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("profile_Birthday_200", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Program_Defaults() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Program_Defaults", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PromotionNo_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PromotionNo_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PromotionYes_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PromotionYes_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Reboot1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Reboot1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property register_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("register_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Regular_member_C_48x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Regular_member_C_48x48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Regular_member_C_80x80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Regular_member_C_80x80", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SarawakPayLogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SarawakPayLogo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scheduledtasks() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scheduledtasks", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search_Computer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search_Computer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search_Computer_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search_Computer_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ShutDown1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ShutDown1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Smart_3D_Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Smart_3D_Logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SPayGlobal_logo_800() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SPayGlobal_logo_800", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Spreadsheet2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Spreadsheet2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SquareBox40x40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SquareBox40x40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Synchonize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Synchonize", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property systemsetup_40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("systemsetup_40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Text() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Text", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Text_Edit_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Text_Edit_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tick() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tick", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchFNB_white_text_use_on_blue_background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchFNB_white_text_use_on_blue_background", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchPOS_BackGround() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchPOS_BackGround", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchPOS_White() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchPOS_White", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Up() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Up", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upload_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("upload_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Upload_File() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Upload_File", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserLock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserLock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WhiteBox180x87() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WhiteBox180x87", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property whitebox342x80_border() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("whitebox342x80_border", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Xp_Blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Xp_Blue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
