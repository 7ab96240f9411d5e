Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class spanish

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FlashcatUSB.spanish", GetType(spanish).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property AUTHORS() As String
            Get
                Return ResourceManager.GetString("AUTHORS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property board_fw_version() As String
            Get
                Return ResourceManager.GetString("board_fw_version", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property bootloader_mode() As String
            Get
                Return ResourceManager.GetString("bootloader_mode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cfi_flash_base() As String
            Get
                Return ResourceManager.GetString("cfi_flash_base", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cfi_flash_detected() As String
            Get
                Return ResourceManager.GetString("cfi_flash_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cfi_flash_failed() As String
            Get
                Return ResourceManager.GetString("cfi_flash_failed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cfi_flash_info() As String
            Get
                Return ResourceManager.GetString("cfi_flash_info", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property connected_bl_mode() As String
            Get
                Return ResourceManager.GetString("connected_bl_mode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property connected_fw_ver() As String
            Get
                Return ResourceManager.GetString("connected_fw_ver", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_complete() As String
            Get
                Return ResourceManager.GetString("console_complete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_eeprom_not_specified() As String
            Get
                Return ResourceManager.GetString("console_eeprom_not_specified", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_erase_not_valid() As String
            Get
                Return ResourceManager.GetString("console_erase_not_valid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_exescript_req() As String
            Get
                Return ResourceManager.GetString("console_exescript_req", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_i2c_params() As String
            Get
                Return ResourceManager.GetString("console_i2c_params", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_i2c_reading() As String
            Get
                Return ResourceManager.GetString("console_i2c_reading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_i2c_saved() As String
            Get
                Return ResourceManager.GetString("console_i2c_saved", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_i2c_write_error() As String
            Get
                Return ResourceManager.GetString("console_i2c_write_error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_i2c_write_success() As String
            Get
                Return ResourceManager.GetString("console_i2c_write_success", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_i2c_writing() As String
            Get
                Return ResourceManager.GetString("console_i2c_writing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_logappend() As String
            Get
                Return ResourceManager.GetString("console_logappend", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_mode_not_specified() As String
            Get
                Return ResourceManager.GetString("console_mode_not_specified", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_no_fcusb() As String
            Get
                Return ResourceManager.GetString("console_no_fcusb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_no_mem_devices() As String
            Get
                Return ResourceManager.GetString("console_no_mem_devices", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_operation_not_specified() As String
            Get
                Return ResourceManager.GetString("console_operation_not_specified", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_addr() As String
            Get
                Return ResourceManager.GetString("console_opt_addr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_eeprom() As String
            Get
                Return ResourceManager.GetString("console_opt_eeprom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_erase() As String
            Get
                Return ResourceManager.GetString("console_opt_erase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_erasechip() As String
            Get
                Return ResourceManager.GetString("console_opt_erasechip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_exe() As String
            Get
                Return ResourceManager.GetString("console_opt_exe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_exit() As String
            Get
                Return ResourceManager.GetString("console_opt_exit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_file() As String
            Get
                Return ResourceManager.GetString("console_opt_file", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_help() As String
            Get
                Return ResourceManager.GetString("console_opt_help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_length() As String
            Get
                Return ResourceManager.GetString("console_opt_length", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_list() As String
            Get
                Return ResourceManager.GetString("console_opt_list", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_log() As String
            Get
                Return ResourceManager.GetString("console_opt_log", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_not_valid() As String
            Get
                Return ResourceManager.GetString("console_opt_not_valid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_offset() As String
            Get
                Return ResourceManager.GetString("console_opt_offset", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_path() As String
            Get
                Return ResourceManager.GetString("console_opt_path", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_read() As String
            Get
                Return ResourceManager.GetString("console_opt_read", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_verify() As String
            Get
                Return ResourceManager.GetString("console_opt_verify", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_opt_write() As String
            Get
                Return ResourceManager.GetString("console_opt_write", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_progress() As String
            Get
                Return ResourceManager.GetString("console_progress", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_read_err_nodata() As String
            Get
                Return ResourceManager.GetString("console_read_err_nodata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_readmem_req() As String
            Get
                Return ResourceManager.GetString("console_readmem_req", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_usb_list() As String
            Get
                Return ResourceManager.GetString("console_usb_list", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_value_missing() As String
            Get
                Return ResourceManager.GetString("console_value_missing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_value_numeric_hex() As String
            Get
                Return ResourceManager.GetString("console_value_numeric_hex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_write_err_nodata() As String
            Get
                Return ResourceManager.GetString("console_write_err_nodata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property console_writemem_req() As String
            Get
                Return ResourceManager.GetString("console_writemem_req", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property detecting_device() As String
            Get
                Return ResourceManager.GetString("detecting_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property device_mode() As String
            Get
                Return ResourceManager.GetString("device_mode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property device_mode_i2c() As String
            Get
                Return ResourceManager.GetString("device_mode_i2c", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property disconnected_from_device() As String
            Get
                Return ResourceManager.GetString("disconnected_from_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property err_file_not_found() As String
            Get
                Return ResourceManager.GetString("err_file_not_found", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property err_unable_to_connect() As String
            Get
                Return ResourceManager.GetString("err_unable_to_connect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property error_file_not_found() As String
            Get
                Return ResourceManager.GetString("error_file_not_found", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_4mbit_device() As String
            Get
                Return ResourceManager.GetString("ext_4mbit_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_board_not_detected() As String
            Get
                Return ResourceManager.GetString("ext_board_not_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_connected_chipid() As String
            Get
                Return ResourceManager.GetString("ext_connected_chipid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_detecting_device() As String
            Get
                Return ResourceManager.GetString("ext_detecting_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_device_detected() As String
            Get
                Return ResourceManager.GetString("ext_device_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_device_interface() As String
            Get
                Return ResourceManager.GetString("ext_device_interface", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_init() As String
            Get
                Return ResourceManager.GetString("ext_init", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_large_flash_detected() As String
            Get
                Return ResourceManager.GetString("ext_large_flash_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_not_detected() As String
            Get
                Return ResourceManager.GetString("ext_not_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_page_size() As String
            Get
                Return ResourceManager.GetString("ext_page_size", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_prog_mode() As String
            Get
                Return ResourceManager.GetString("ext_prog_mode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ext_write_mode_supported() As String
            Get
                Return ResourceManager.GetString("ext_write_mode_supported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property flash_detected() As String
            Get
                Return ResourceManager.GetString("flash_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_feat_supported() As String
            Get
                Return ResourceManager.GetString("fw_feat_supported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_out_of_date() As String
            Get
                Return ResourceManager.GetString("fw_out_of_date", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_update_available() As String
            Get
                Return ResourceManager.GetString("fw_update_available", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_update_error() As String
            Get
                Return ResourceManager.GetString("fw_update_error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_update_performing() As String
            Get
                Return ResourceManager.GetString("fw_update_performing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_update_programming() As String
            Get
                Return ResourceManager.GetString("fw_update_programming", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fw_update_starting() As String
            Get
                Return ResourceManager.GetString("fw_update_starting", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_active_script() As String
            Get
                Return ResourceManager.GetString("gui_active_script", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_compressed_img() As String
            Get
                Return ResourceManager.GetString("gui_compressed_img", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_console_text_copied() As String
            Get
                Return ResourceManager.GetString("gui_console_text_copied", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_creating_nand_file() As String
            Get
                Return ResourceManager.GetString("gui_creating_nand_file", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_database_supported() As String
            Get
                Return ResourceManager.GetString("gui_database_supported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_fcusb_connected() As String
            Get
                Return ResourceManager.GetString("gui_fcusb_connected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_fcusb_connected_multi() As String
            Get
                Return ResourceManager.GetString("gui_fcusb_connected_multi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_fcusb_disconnected() As String
            Get
                Return ResourceManager.GetString("gui_fcusb_disconnected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_fcusb_new_device() As String
            Get
                Return ResourceManager.GetString("gui_fcusb_new_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gand_erase_all_confirm() As String
            Get
                Return ResourceManager.GetString("gui_gand_erase_all_confirm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gane_write() As String
            Get
                Return ResourceManager.GetString("gui_gane_write", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_choose_binary() As String
            Get
                Return ResourceManager.GetString("gui_gang_choose_binary", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_device_busy() As String
            Get
                Return ResourceManager.GetString("gui_gang_device_busy", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_devices_programmed() As String
            Get
                Return ResourceManager.GetString("gui_gang_devices_programmed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_erase() As String
            Get
                Return ResourceManager.GetString("gui_gang_erase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_erase_complete() As String
            Get
                Return ResourceManager.GetString("gui_gang_erase_complete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_erasing() As String
            Get
                Return ResourceManager.GetString("gui_gang_erasing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_gang_info() As String
            Get
                Return ResourceManager.GetString("gui_gang_info", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_img_saved_to_disk() As String
            Get
                Return ResourceManager.GetString("gui_img_saved_to_disk", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_img_successful() As String
            Get
                Return ResourceManager.GetString("gui_img_successful", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_mem_device_status() As String
            Get
                Return ResourceManager.GetString("gui_mem_device_status", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_mem_size() As String
            Get
                Return ResourceManager.GetString("gui_mem_size", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_memory_device() As String
            Get
                Return ResourceManager.GetString("gui_memory_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_language() As String
            Get
                Return ResourceManager.GetString("gui_menu_language", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_main() As String
            Get
                Return ResourceManager.GetString("gui_menu_main", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_main_detect() As String
            Get
                Return ResourceManager.GetString("gui_menu_main_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_main_exit() As String
            Get
                Return ResourceManager.GetString("gui_menu_main_exit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_main_refresh() As String
            Get
                Return ResourceManager.GetString("gui_menu_main_refresh", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_main_repeat() As String
            Get
                Return ResourceManager.GetString("gui_menu_main_repeat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode_bitswap() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode_bitswap", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode_endian() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode_endian", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode_settings() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode_settings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode_verify() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode_verify", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode_voltage() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode_voltage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_mode_vpp() As String
            Get
                Return ResourceManager.GetString("gui_menu_mode_vpp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_script() As String
            Get
                Return ResourceManager.GetString("gui_menu_script", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_script_load() As String
            Get
                Return ResourceManager.GetString("gui_menu_script_load", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_script_select() As String
            Get
                Return ResourceManager.GetString("gui_menu_script_select", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_script_unload() As String
            Get
                Return ResourceManager.GetString("gui_menu_script_unload", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools_create() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools_create", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools_erase() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools_erase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools_mem_map() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools_mem_map", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools_spi_ecc() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools_spi_ecc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools_vendor() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools_vendor", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_menu_tools_write() As String
            Get
                Return ResourceManager.GetString("gui_menu_tools_write", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_nand_creating_backup() As String
            Get
                Return ResourceManager.GetString("gui_nand_creating_backup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_not_valid_img() As String
            Get
                Return ResourceManager.GetString("gui_not_valid_img", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_open_img() As String
            Get
                Return ResourceManager.GetString("gui_open_img", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_programming_img() As String
            Get
                Return ResourceManager.GetString("gui_programming_img", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_reading_flash() As String
            Get
                Return ResourceManager.GetString("gui_reading_flash", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_reading_spare_area() As String
            Get
                Return ResourceManager.GetString("gui_reading_spare_area", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_repeat_beginning() As String
            Get
                Return ResourceManager.GetString("gui_repeat_beginning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_repeat_failed_detect() As String
            Get
                Return ResourceManager.GetString("gui_repeat_failed_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_repeat_failed_reconnect() As String
            Get
                Return ResourceManager.GetString("gui_repeat_failed_reconnect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_save_dialog() As String
            Get
                Return ResourceManager.GetString("gui_save_dialog", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_saved_img_to_disk() As String
            Get
                Return ResourceManager.GetString("gui_saved_img_to_disk", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_can_not_load() As String
            Get
                Return ResourceManager.GetString("gui_script_can_not_load", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_checking() As String
            Get
                Return ResourceManager.GetString("gui_script_checking", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_loaded() As String
            Get
                Return ResourceManager.GetString("gui_script_loaded", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_loading() As String
            Get
                Return ResourceManager.GetString("gui_script_loading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_non_available() As String
            Get
                Return ResourceManager.GetString("gui_script_non_available", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_open() As String
            Get
                Return ResourceManager.GetString("gui_script_open", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_script_reset() As String
            Get
                Return ResourceManager.GetString("gui_script_reset", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_select_location() As String
            Get
                Return ResourceManager.GetString("gui_select_location", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_status_welcome() As String
            Get
                Return ResourceManager.GetString("gui_status_welcome", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_tab_console() As String
            Get
                Return ResourceManager.GetString("gui_tab_console", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_tab_multi() As String
            Get
                Return ResourceManager.GetString("gui_tab_multi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_tab_status() As String
            Get
                Return ResourceManager.GetString("gui_tab_status", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_vpp_confirm() As String
            Get
                Return ResourceManager.GetString("gui_vpp_confirm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_vpp_setting() As String
            Get
                Return ResourceManager.GetString("gui_vpp_setting", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_vpp_warning() As String
            Get
                Return ResourceManager.GetString("gui_vpp_warning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gui_writing_flash() As String
            Get
                Return ResourceManager.GetString("gui_writing_flash", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_addr_byte() As String
            Get
                Return ResourceManager.GetString("i2c_addr_byte", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_attempt_detect() As String
            Get
                Return ResourceManager.GetString("i2c_attempt_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_connected() As String
            Get
                Return ResourceManager.GetString("i2c_connected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_detected() As String
            Get
                Return ResourceManager.GetString("i2c_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_eeprom_size() As String
            Get
                Return ResourceManager.GetString("i2c_eeprom_size", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_not_detected() As String
            Get
                Return ResourceManager.GetString("i2c_not_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_protocol_speed() As String
            Get
                Return ResourceManager.GetString("i2c_protocol_speed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property i2c_unable_to_connect() As String
            Get
                Return ResourceManager.GetString("i2c_unable_to_connect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property io_mode_initalized() As String
            Get
                Return ResourceManager.GetString("io_mode_initalized", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_cfi_attempt_detect() As String
            Get
                Return ResourceManager.GetString("jtag_cfi_attempt_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_cfi_no_detect() As String
            Get
                Return ResourceManager.GetString("jtag_cfi_no_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_dma() As String
            Get
                Return ResourceManager.GetString("jtag_dma", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_dma_not_supported() As String
            Get
                Return ResourceManager.GetString("jtag_dma_not_supported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_failed_to_connect() As String
            Get
                Return ResourceManager.GetString("jtag_failed_to_connect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_no_dma() As String
            Get
                Return ResourceManager.GetString("jtag_no_dma", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_no_idcode() As String
            Get
                Return ResourceManager.GetString("jtag_no_idcode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_ready() As String
            Get
                Return ResourceManager.GetString("jtag_ready", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_setup() As String
            Get
                Return ResourceManager.GetString("jtag_setup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_spi_api_not_loaded() As String
            Get
                Return ResourceManager.GetString("jtag_spi_api_not_loaded", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_spi_attempt_detect() As String
            Get
                Return ResourceManager.GetString("jtag_spi_attempt_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_spi_no_detect() As String
            Get
                Return ResourceManager.GetString("jtag_spi_no_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property jtag_unknown_device() As String
            Get
                Return ResourceManager.GetString("jtag_unknown_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_badnand_block() As String
            Get
                Return ResourceManager.GetString("mc_badnand_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_all() As String
            Get
                Return ResourceManager.GetString("mc_button_all", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_alldata() As String
            Get
                Return ResourceManager.GetString("mc_button_alldata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_cancel() As String
            Get
                Return ResourceManager.GetString("mc_button_cancel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_close() As String
            Get
                Return ResourceManager.GetString("mc_button_close", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_compare() As String
            Get
                Return ResourceManager.GetString("mc_button_compare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_erase() As String
            Get
                Return ResourceManager.GetString("mc_button_erase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_main() As String
            Get
                Return ResourceManager.GetString("mc_button_main", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_ok() As String
            Get
                Return ResourceManager.GetString("mc_button_ok", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_read() As String
            Get
                Return ResourceManager.GetString("mc_button_read", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_spare() As String
            Get
                Return ResourceManager.GetString("mc_button_spare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_button_write() As String
            Get
                Return ResourceManager.GetString("mc_button_write", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_canceled() As String
            Get
                Return ResourceManager.GetString("mc_compare_canceled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_complete_match() As String
            Get
                Return ResourceManager.GetString("mc_compare_complete_match", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_complete_tot() As String
            Get
                Return ResourceManager.GetString("mc_compare_complete_tot", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_filename() As String
            Get
                Return ResourceManager.GetString("mc_compare_filename", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_flash_addr() As String
            Get
                Return ResourceManager.GetString("mc_compare_flash_addr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_info() As String
            Get
                Return ResourceManager.GetString("mc_compare_info", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_mismatch() As String
            Get
                Return ResourceManager.GetString("mc_compare_mismatch", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_results() As String
            Get
                Return ResourceManager.GetString("mc_compare_results", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_selected() As String
            Get
                Return ResourceManager.GetString("mc_compare_selected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_start() As String
            Get
                Return ResourceManager.GetString("mc_compare_start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_compare_total_processed() As String
            Get
                Return ResourceManager.GetString("mc_compare_total_processed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_erase_command_sent() As String
            Get
                Return ResourceManager.GetString("mc_erase_command_sent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_erase_confirm() As String
            Get
                Return ResourceManager.GetString("mc_erase_confirm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_erase_warning() As String
            Get
                Return ResourceManager.GetString("mc_erase_warning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_destination() As String
            Get
                Return ResourceManager.GetString("mc_io_destination", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_file_cancel_to() As String
            Get
                Return ResourceManager.GetString("mc_io_file_cancel_to", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_file_choose() As String
            Get
                Return ResourceManager.GetString("mc_io_file_choose", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_file_compare() As String
            Get
                Return ResourceManager.GetString("mc_io_file_compare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_file_writing() As String
            Get
                Return ResourceManager.GetString("mc_io_file_writing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_open_file() As String
            Get
                Return ResourceManager.GetString("mc_io_open_file", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_save_canceled() As String
            Get
                Return ResourceManager.GetString("mc_io_save_canceled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_io_save_type() As String
            Get
                Return ResourceManager.GetString("mc_io_save_type", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_converting_format() As String
            Get
                Return ResourceManager.GetString("mc_mem_converting_format", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_incorrect_format() As String
            Get
                Return ResourceManager.GetString("mc_mem_incorrect_format", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_open_file_write() As String
            Get
                Return ResourceManager.GetString("mc_mem_open_file_write", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_read_begin() As String
            Get
                Return ResourceManager.GetString("mc_mem_read_begin", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_read_canceled() As String
            Get
                Return ResourceManager.GetString("mc_mem_read_canceled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_read_done() As String
            Get
                Return ResourceManager.GetString("mc_mem_read_done", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_read_from() As String
            Get
                Return ResourceManager.GetString("mc_mem_read_from", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_read_result() As String
            Get
                Return ResourceManager.GetString("mc_mem_read_result", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_read_start() As String
            Get
                Return ResourceManager.GetString("mc_mem_read_start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_start_addr() As String
            Get
                Return ResourceManager.GetString("mc_mem_start_addr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_user_cancel() As String
            Get
                Return ResourceManager.GetString("mc_mem_user_cancel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_mem_write_success() As String
            Get
                Return ResourceManager.GetString("mc_mem_write_success", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_reading() As String
            Get
                Return ResourceManager.GetString("mc_reading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_rngbox_base() As String
            Get
                Return ResourceManager.GetString("mc_rngbox_base", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_rngbox_len() As String
            Get
                Return ResourceManager.GetString("mc_rngbox_len", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_select_range() As String
            Get
                Return ResourceManager.GetString("mc_select_range", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_oper_complete() As String
            Get
                Return ResourceManager.GetString("mc_wr_oper_complete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_oper_failed() As String
            Get
                Return ResourceManager.GetString("mc_wr_oper_failed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_oper_file_err() As String
            Get
                Return ResourceManager.GetString("mc_wr_oper_file_err", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_oper_result() As String
            Get
                Return ResourceManager.GetString("mc_wr_oper_result", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_oper_start() As String
            Get
                Return ResourceManager.GetString("mc_wr_oper_start", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_oper_status() As String
            Get
                Return ResourceManager.GetString("mc_wr_oper_status", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mc_wr_user_canceled() As String
            Get
                Return ResourceManager.GetString("mc_wr_user_canceled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_ask_continue() As String
            Get
                Return ResourceManager.GetString("mem_ask_continue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_bad_nand_block() As String
            Get
                Return ResourceManager.GetString("mem_bad_nand_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erase_device() As String
            Get
                Return ResourceManager.GetString("mem_erase_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erase_device_fail() As String
            Get
                Return ResourceManager.GetString("mem_erase_device_fail", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erase_device_success() As String
            Get
                Return ResourceManager.GetString("mem_erase_device_success", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erase_failed_at() As String
            Get
                Return ResourceManager.GetString("mem_erase_failed_at", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erase_failed_title() As String
            Get
                Return ResourceManager.GetString("mem_erase_failed_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erasing_device() As String
            Get
                Return ResourceManager.GetString("mem_erasing_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_erasing_sector() As String
            Get
                Return ResourceManager.GetString("mem_erasing_sector", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_flash_supported() As String
            Get
                Return ResourceManager.GetString("mem_flash_supported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_i2c_error() As String
            Get
                Return ResourceManager.GetString("mem_i2c_error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_not_supported() As String
            Get
                Return ResourceManager.GetString("mem_not_supported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_reading_memory() As String
            Get
                Return ResourceManager.GetString("mem_reading_memory", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_data() As String
            Get
                Return ResourceManager.GetString("mem_verify_data", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_data_at() As String
            Get
                Return ResourceManager.GetString("mem_verify_data_at", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_failed() As String
            Get
                Return ResourceManager.GetString("mem_verify_failed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_failed_at() As String
            Get
                Return ResourceManager.GetString("mem_verify_failed_at", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_failed_title() As String
            Get
                Return ResourceManager.GetString("mem_verify_failed_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_mismatches() As String
            Get
                Return ResourceManager.GetString("mem_verify_mismatches", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_verify_okay() As String
            Get
                Return ResourceManager.GetString("mem_verify_okay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_write_not_successful() As String
            Get
                Return ResourceManager.GetString("mem_write_not_successful", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_write_successful() As String
            Get
                Return ResourceManager.GetString("mem_write_successful", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mem_writing_memory() As String
            Get
                Return ResourceManager.GetString("mem_writing_memory", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_block_manager_disabled() As String
            Get
                Return ResourceManager.GetString("nand_block_manager_disabled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_completed_with_blocks_left() As String
            Get
                Return ResourceManager.GetString("nand_completed_with_blocks_left", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_erase_failed() As String
            Get
                Return ResourceManager.GetString("nand_erase_failed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_erase_successful() As String
            Get
                Return ResourceManager.GetString("nand_erase_successful", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_mem_device_detected() As String
            Get
                Return ResourceManager.GetString("nand_mem_device_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_mem_map_complete() As String
            Get
                Return ResourceManager.GetString("nand_mem_map_complete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_mem_map_loading() As String
            Get
                Return ResourceManager.GetString("nand_mem_map_loading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_missing_block() As String
            Get
                Return ResourceManager.GetString("nand_missing_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_reading_block() As String
            Get
                Return ResourceManager.GetString("nand_reading_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nand_writing_block() As String
            Get
                Return ResourceManager.GetString("nand_writing_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_algorithm() As String
            Get
                Return ResourceManager.GetString("nandecc_algorithm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_biterror() As String
            Get
                Return ResourceManager.GetString("nandecc_biterror", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_changes() As String
            Get
                Return ResourceManager.GetString("nandecc_changes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_ecclocation() As String
            Get
                Return ResourceManager.GetString("nandecc_ecclocation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_enabled() As String
            Get
                Return ResourceManager.GetString("nandecc_enabled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_groupbox() As String
            Get
                Return ResourceManager.GetString("nandecc_groupbox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_read_operation() As String
            Get
                Return ResourceManager.GetString("nandecc_read_operation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_revbyteorder() As String
            Get
                Return ResourceManager.GetString("nandecc_revbyteorder", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_symwidth() As String
            Get
                Return ResourceManager.GetString("nandecc_symwidth", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandecc_write_operation() As String
            Get
                Return ResourceManager.GetString("nandecc_write_operation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_analyze() As String
            Get
                Return ResourceManager.GetString("nandmngr_analyze", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_analyzed_done() As String
            Get
                Return ResourceManager.GetString("nandmngr_analyzed_done", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_bad_block() As String
            Get
                Return ResourceManager.GetString("nandmngr_bad_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_bad_marker() As String
            Get
                Return ResourceManager.GetString("nandmngr_bad_marker", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_block_map() As String
            Get
                Return ResourceManager.GetString("nandmngr_block_map", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_close() As String
            Get
                Return ResourceManager.GetString("nandmngr_close", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_confim() As String
            Get
                Return ResourceManager.GetString("nandmngr_confim", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_no_error() As String
            Get
                Return ResourceManager.GetString("nandmngr_no_error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_selected_page() As String
            Get
                Return ResourceManager.GetString("nandmngr_selected_page", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_title() As String
            Get
                Return ResourceManager.GetString("nandmngr_title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_user_discarded() As String
            Get
                Return ResourceManager.GetString("nandmngr_user_discarded", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_user_marked() As String
            Get
                Return ResourceManager.GetString("nandmngr_user_marked", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_valid() As String
            Get
                Return ResourceManager.GetString("nandmngr_valid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_verifing_block() As String
            Get
                Return ResourceManager.GetString("nandmngr_verifing_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_warning() As String
            Get
                Return ResourceManager.GetString("nandmngr_warning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_write_error() As String
            Get
                Return ResourceManager.GetString("nandmngr_write_error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nandmngr_write_marker() As String
            Get
                Return ResourceManager.GetString("nandmngr_write_marker", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property no_flash_detected() As String
            Get
                Return ResourceManager.GetString("no_flash_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_auto() As String
            Get
                Return ResourceManager.GetString("settings_auto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_1stbyte() As String
            Get
                Return ResourceManager.GetString("settings_blk_1stbyte", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_1stpage() As String
            Get
                Return ResourceManager.GetString("settings_blk_1stpage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_2ndpage() As String
            Get
                Return ResourceManager.GetString("settings_blk_2ndpage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_6thbyte() As String
            Get
                Return ResourceManager.GetString("settings_blk_6thbyte", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_disabled() As String
            Get
                Return ResourceManager.GetString("settings_blk_disabled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_enabled() As String
            Get
                Return ResourceManager.GetString("settings_blk_enabled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_blk_lastpage() As String
            Get
                Return ResourceManager.GetString("settings_blk_lastpage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_box_block() As String
            Get
                Return ResourceManager.GetString("settings_box_block", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_box_general() As String
            Get
                Return ResourceManager.GetString("settings_box_general", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_box_layout() As String
            Get
                Return ResourceManager.GetString("settings_box_layout", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_combined() As String
            Get
                Return ResourceManager.GetString("settings_combined", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_disable_ecc() As String
            Get
                Return ResourceManager.GetString("settings_disable_ecc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_mismatch() As String
            Get
                Return ResourceManager.GetString("settings_mismatch", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_nand_readverify() As String
            Get
                Return ResourceManager.GetString("settings_nand_readverify", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_preserve_mem() As String
            Get
                Return ResourceManager.GetString("settings_preserve_mem", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_read_cmd() As String
            Get
                Return ResourceManager.GetString("settings_read_cmd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_segmented() As String
            Get
                Return ResourceManager.GetString("settings_segmented", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_seperate() As String
            Get
                Return ResourceManager.GetString("settings_seperate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settings_specify() As String
            Get
                Return ResourceManager.GetString("settings_specify", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_attempting_detect() As String
            Get
                Return ResourceManager.GetString("spi_attempting_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_connected_to_flash_spi() As String
            Get
                Return ResourceManager.GetString("spi_connected_to_flash_spi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_connected_to_flash_sqi() As String
            Get
                Return ResourceManager.GetString("spi_connected_to_flash_sqi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_detected_ls_spi() As String
            Get
                Return ResourceManager.GetString("spi_detected_ls_spi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_detected_spi() As String
            Get
                Return ResourceManager.GetString("spi_detected_spi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_detected_sqi() As String
            Get
                Return ResourceManager.GetString("spi_detected_sqi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_device_not_found_sqi() As String
            Get
                Return ResourceManager.GetString("spi_device_not_found_sqi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_device_opened() As String
            Get
                Return ResourceManager.GetString("spi_device_opened", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_eeprom_cfg() As String
            Get
                Return ResourceManager.GetString("spi_eeprom_cfg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_erase_complete() As String
            Get
                Return ResourceManager.GetString("spi_erase_complete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_erasing_die() As String
            Get
                Return ResourceManager.GetString("spi_erasing_die", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_erasing_flash_device() As String
            Get
                Return ResourceManager.GetString("spi_erasing_flash_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_error_reading() As String
            Get
                Return ResourceManager.GetString("spi_error_reading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_error_writing() As String
            Get
                Return ResourceManager.GetString("spi_error_writing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_flash_not_detected() As String
            Get
                Return ResourceManager.GetString("spi_flash_not_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_flash_page_size() As String
            Get
                Return ResourceManager.GetString("spi_flash_page_size", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_mode_sqi() As String
            Get
                Return ResourceManager.GetString("spi_mode_sqi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_nand_attempt_detect() As String
            Get
                Return ResourceManager.GetString("spi_nand_attempt_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_nand_detected() As String
            Get
                Return ResourceManager.GetString("spi_nand_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_nand_unable_to_detect() As String
            Get
                Return ResourceManager.GetString("spi_nand_unable_to_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_not_detected() As String
            Get
                Return ResourceManager.GetString("spi_not_detected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_set_clock() As String
            Get
                Return ResourceManager.GetString("spi_set_clock", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_successfully_opened_sqi() As String
            Get
                Return ResourceManager.GetString("spi_successfully_opened_sqi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spi_unable_detect() As String
            Get
                Return ResourceManager.GetString("spi_unable_detect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spinand_connected() As String
            Get
                Return ResourceManager.GetString("spinand_connected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spinand_opened_device() As String
            Get
                Return ResourceManager.GetString("spinand_opened_device", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property successfully_connected() As String
            Get
                Return ResourceManager.GetString("successfully_connected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sw_requires_fw() As String
            Get
                Return ResourceManager.GetString("sw_requires_fw", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property unknown_device_email() As String
            Get
                Return ResourceManager.GetString("unknown_device_email", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property usb_driver_out_of_date() As String
            Get
                Return ResourceManager.GetString("usb_driver_out_of_date", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property usb_firm_out_of_date() As String
            Get
                Return ResourceManager.GetString("usb_firm_out_of_date", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property voltage_set_to() As String
            Get
                Return ResourceManager.GetString("voltage_set_to", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property welcome_to_flashcatusb() As String
            Get
                Return ResourceManager.GetString("welcome_to_flashcatusb", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
