Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("drabeDex.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property ARW07DN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ARW07DN", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ARW07RT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ARW07RT", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ARW09LT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ARW09LT", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AuthorizationSettings() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AuthorizationSettings", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Excel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Excel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Forklift_Attachment() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Forklift_Attachment", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Insurancecompany() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Insurancecompany", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mac_OS_X_Modern_Icon_59() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mac_OS_X_Modern_Icon_59", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Newsstand() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Newsstand", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OIP_C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OIP_C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ObriRia() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ObriRia", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Password() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Password", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PowerBook() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PowerBook", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PowerBook1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PowerBook1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sherlock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sherlock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Simple_Text() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Simple_Text", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SmarryReport() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SmarryReport", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stylewriter_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Stylewriter_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VehicleClass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VehicleClass", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _20240115110749() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_20240115110749", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _20240115111032() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_20240115111032", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _20240115153045() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_20240115153045", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property appico() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("appico", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property avatar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("avatar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backup() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("backup", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_netpay() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_netpay", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eConference() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eConference", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eConversation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eConversation", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eTrash_Full() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eTrash_Full", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eTrash_empty() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eTrash_empty", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eWorlders() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eWorlders", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property favicon__1_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("favicon__1_", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property favicon__2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("favicon__2_", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_add_100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_add_100", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_alarm_clock_100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_alarm_clock_100", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_booking_58() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_booking_58", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_check_in_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_check_in_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_checkout_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_checkout_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_close_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_close_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_expenses_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_expenses_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_invoice_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_invoice_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_online_payment_with_a_credit_card_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_online_payment_with_a_credit_card_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_option_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_option_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_overdue_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_overdue_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_pay_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_pay_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_pay_date_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_pay_date_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_payment_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_payment_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_refresh_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_refresh_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_return_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_return_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_search_property_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_search_property_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_setting_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_setting_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_smart_checkin_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_smart_checkin_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_task_completed_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_task_completed_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_user_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_user_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_username_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_username_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lordeNex() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lordeNex", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paymentbydate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paymentbydate", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paymentbytypes() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paymentbytypes", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property recus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("recus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rentbycar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rentbycar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rentbycus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rentbycus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rentbydate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rentbydate", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reveh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reveh", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tax() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tax", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vehexpen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vehexpen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 微信图片_20240115110158() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("微信图片_20240115110158", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
