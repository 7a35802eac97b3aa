Option Strict On
Option Explicit On


Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Ја враќа вратената кеширана инстанца за ResourceManager користена од оваа класа.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Centry.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Ги прегазува својствата CurrentUICulture на тековниот потек за сите
        '''  пребарувања на ресурси користејќи ја оваа силно тепизирана класа на ресурси.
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

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_folder_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_folder_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_folder_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_folder_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_multi_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_multi_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property analysis_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("analysis_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property announcement_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("announcement_32x32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_left_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_left_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_right_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_right_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arrow_right_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrow_right_green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property assets_type_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("assets_type_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property assets_type_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("assets_type_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property assets_type_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("assets_type_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property auction_hammer_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("auction_hammer_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Back_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Back-icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_delete_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_delete_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_element_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_element_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_element_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_element_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_element_new_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_element_new_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_element_new_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_element_new_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_view_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_view_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property branch_view_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("branch_view_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bullet_green_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bullet_green_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bullet_red_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bullet_red_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property businessmen_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("businessmen_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calendar_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calendar_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calendar_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calendar_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calendar_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calendar_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property call_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("call_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property call_center_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("call_center_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property call_mute_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("call_mute_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property call_record_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("call_record_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property centry_ikona_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("centry_ikona_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_remove_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_remove_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chart_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chart_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_all_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_all_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_all_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_all_161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_all_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_all_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_box_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_box_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clock_run_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clock_run_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colors_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colors_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property column_chart_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("column_chart_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property company_type_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("company_type_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property company_type_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("company_type_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property company_type_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("company_type_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property console_config_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("console_config_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property console_login_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("console_login_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property context_delete_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("context_delete_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property context_delete_all_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("context_delete_all_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property copy_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property copy_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property csv_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("csv_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cut_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cut_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property data_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property data_con_test_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data_con_test_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property data_con_test_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data_con_test_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property data_not_ok_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data_not_ok_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property data_ok_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data_ok_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property database_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("database_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property date_picker_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("date_picker_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_add_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_add_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_delete_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_delete_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_delete_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_delete_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_deselect_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_deselect_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_edit_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_edit_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_save_as_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_save_as_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property document_select_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_select_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property down_plus_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("down_plus_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property drop_down_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("drop_down_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property environment_view_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("environment_view_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property excel_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("excel_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exchange_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exchange_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property export_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property export_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property export_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("export_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_321", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_document_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_document_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_gear_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_gear_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_edit_321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_edit_321", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_into_remove_321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_into_remove_321", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_out_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_out_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_out_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_out_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_preferences_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_preferences_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Forward_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Forward-icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gear_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gear_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property grid_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grid_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property grid_to_grid_add__selected_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grid_to_grid_add__selected_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property grid_to_grid_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grid_to_grid_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_box_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_box_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property group_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("group_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property history_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("history_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property horizontal_bar_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("horizontal_bar_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property id_card_ok_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("id_card_ok_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property id_card_ok_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("id_card_ok_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property id_card_ok_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("id_card_ok_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property import_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("import_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property import_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("import_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImportExport_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ImportExport_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inbox_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inbox_32x32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property inbox_into32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inbox_into32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property information_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("information_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interest_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interest_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interest_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interest_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interest_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interest_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interest_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interest_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interest_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interest_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Interest_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interest_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_administration_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_administration_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_business_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_business_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_call_centar_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_call_centar_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_call_centar_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_call_centar_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_contacting_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_contacting_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_contacting_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_contacting_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_contacting_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_contacting_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_data_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_data_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_data_processing_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_data_processing_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_data_processing_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_data_processing_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_document_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_document_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_document_archive_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_document_archive_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_document_archive_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_document_archive_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_document_archive_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_document_archive_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_group_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_group_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_group_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_group_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_help_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_help_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_input_invoice_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_input_invoice_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_input_invoice_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_input_invoice_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_invoice_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_invoice_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_invoice_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_invoice_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_invoice_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_invoice_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_mail_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_mail_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_mail_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_mail_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_mail_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_mail_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_phone_book_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_phone_book_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_phone_book_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_phone_book_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_phone_book_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_phone_book_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_project_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_project_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_sms_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_sms_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_sms_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_sms_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_statistics_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_statistics_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_voice_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_voice_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_voice_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_voice_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_work_track_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_work_track_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ios_work_track_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ios_work_track_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property key_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property label_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("label_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property line_chart_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("line_chart_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property line_chart_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("line_chart_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lock_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lock_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lock_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lock_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lock_open_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lock_open_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lock_open_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lock_open_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lock_time_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lock_time_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mail_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mail_16x16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mail_unread_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mail_unread_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property media_pause_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("media_pause_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property media_play_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("media_play_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property media_stop_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("media_stop_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property money_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("money_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Nautilus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nautilus", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navigate_left_blue_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navigate_left_blue_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navigate_minus_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navigate_minus_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navigate_minus_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navigate_minus_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navigate_plus_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navigate_plus_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navigate_plus_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navigate_plus_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navigate_right_red_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navigate_right_red_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property newmail_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("newmail_16x16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property next_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("next_32x32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property note_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property note_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property note_delete_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note_delete_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property note_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property note_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property note_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("note_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeric_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeric_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property numeric_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("numeric_161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property outbox_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("outbox_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property outbox_out_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("outbox_out_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property paste_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paste_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property payment_type_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("payment_type_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property payment_type_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("payment_type_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pdf_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdf_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_behavior_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_behavior_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_behavior_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_behavior_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_behavior_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_behavior_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_deleted_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_deleted_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_deleted_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_deleted_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_type_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_type_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_type_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_type_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property person_type_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("person_type_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_call_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_call_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_call_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_call_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_call_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_call_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_call_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_call_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_cancel_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_cancel_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_cancel_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_cancel_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_cancel_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_cancel_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_cancel_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_cancel_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_dnd_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_dnd_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_mute_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_mute_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_mute_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_mute_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property phone_transfer_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phone_transfer_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pin_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pin-icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pin_icon_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pin-icon_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property preview_data_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("preview_data_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property print_preview_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print_preview_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printer_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printer_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printer_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printer_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printer_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printer_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printer_preview_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printer_preview_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_add_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_add_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_add_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_add_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_list_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_list_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_open_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_open_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property project_open_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("project_open_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property redo_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("redo_16x16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property remove_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property remove_multi_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_multi_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report_administration_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report_administration_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report_administration_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report_administration_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report_administration_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report_administration_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rollback_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rollback_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rollback_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rollback_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property row_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("row_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save_as_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_as_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property scanner_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("scanner_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property search_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property search_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property search_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property send_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("send_32x32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property settings_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sort_down_green_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sort_down_green_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sort_up_green_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sort_up_green_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_green_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_green_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_green_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_green_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_green_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_green_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_delete_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_delete_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star_yellow_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star_yellow_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property statistics_survey_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("statistics_survey_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property status_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("status_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property swap_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("swap_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property telephone_blue_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("telephone_blue_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_location_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_location_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_location_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_location_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property territory_location_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("territory_location_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property text_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("text_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property text_box_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("text_box_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property text_view_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("text_view_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property text_view_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("text_view_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_remove_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_remove_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transform_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transform_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_add_child_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_add_child_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_add_child_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_add_child_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_add_root_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_add_root_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_add_root_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_add_root_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_edit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_edit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_edit_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_edit_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_remove_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_remove_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tree_diagramm_remove_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tree_diagramm_remove_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uncheck_all_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck_all_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uncheck_all_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck_all_161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uncheck_all_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncheck_all_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property undo_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("undo_16x16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_add_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_add_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_add_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_add_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_data_check_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_data_check_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_data_check_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_data_check_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_delete_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_delete_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_into_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_into_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_into_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_into_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vehicle_type_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vehicle_type_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vehicle_type_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vehicle_type_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vehicle_type_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vehicle_type_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vertical_bar_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vertical_bar_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property warning_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("warning_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property workflow_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("workflow_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property workflow_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("workflow_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property workflow_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("workflow_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property workplace_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("workplace_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property workplace_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("workplace_32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Пребарува локализиран ресурс од тип System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property workplace_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("workplace_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
