''' <summary>
''' Holds process-wide state as module fields, so any code in the assembly reads and writes them by
''' bare name, with no instance. Nothing here sets or checks them. Strings, arrays and object
''' references start as Nothing, numbers start at zero, flags at False and dates at Date.MinValue,
''' until other code assigns them. The order in which callers set and read these fields therefore
''' decides the values they see.
''' </summary>
Friend Module AppState

    Public CurrentUser As String
    Public CurrentProfile As String
    Public LoginAttempts As Integer
    Public bAllowNonMember As Boolean
    Public bAllowMemberDaftarViaAplikasi As Boolean
    Public cctv_app_name As String
    Public bAllowTicket As Boolean
    Public cctv_member_qr As String
    Public bAllow_NavDockPanel As Boolean
    Public cctv_member_name As String
    Public bEnableRightClickMenuAudioHover As Boolean
    Public bUsingCBSTripod As Boolean
    Public bUsingCBSLaptop As Boolean
    Public cctv_member_phone As String
    Public cctv_masa_aktif_kunjungan As Integer
    Public bEnable_GAGAL_FILTER_LINUX_TERDETEKSI As Boolean
    Public bDisable_Watermark As Boolean
    Public bAllowInfoCC As Boolean
    Public bGrayScale_Enabled As Boolean
    Public bDefaultToolbarDibelakangLayar As Boolean
    Public strCCTVFullPathURLFolder As String

    Friend strConnectionLorvaFen As String
    ''' <summary>
    ''' The array is Nothing until assigned, so check it before reading Length or indexing it.
    ''' </summary>
    Friend SessionKeyBytes() As Byte
    Friend bolQuerySpecialMode As Boolean
    Friend cctv_bukutamu_connection As Boolean
    ''' <summary>
    ''' LogonInfo2 is a Structure, so copying this field to a local gives a separate value. Change
    ''' fields through AppState.LogonInfo directly, or the change is lost.
    ''' </summary>
    Friend LogonInfo As LogonInfo2

    Public IsLocked As Boolean
    Public iDefault17OS As Integer
    Public iDefault21OS As Integer
    Public Alt_Key_Code As Integer
    Public bFirstTime_Buku As Boolean
    Public AppIcon As Icon
    Public cctv_member_email As String
    Public cctv_member_address As String
    Public is_cctv_member_ums As Boolean
    Public curr_logon_cctvmember As String
    ''' <summary>
    ''' Both arrays are Nothing until a ReDim or an assignment gives them storage.
    ''' </summary>
    Public DvrIdList() As Long
    Public BufferBytes() As Byte
    Public cctv_isi_daftar_tamu_this_is As Integer
    Public cctv_lastuserid_online As Integer
    ''' <summary>
    ''' These counters are 64-bit Long values, so they hold far larger counts than the Integer
    ''' fields around them.
    ''' </summary>
    Public lngCounter1 As Long
    Public lngCounter2 As Long
    Public lngCounter3 As Long
    Public lngCounter4 As Long
    Public iConfig01 As Integer
    Public iConfig02 As Integer
    Public iConfig03 As Integer
    Public iConfig04 As Integer
    Public iConfig05 As Integer
    Public iConfig06 As Integer
    Public iConfig07 As Integer
    Public iConfig08 As Integer
    Public iConfig09 As Integer
    Public iConfig10 As Integer
    Public iConfig11 As Integer
    Public iConfig12 As Integer
    Public strLoginUsername As String
    Public strLoginPassword As String
    Public bUsingCBSLaptop_ZebraPrinter As Boolean
    Public Linux_disconnected_detected_try As Integer

    ''' <summary>
    ''' Private, so it can be seen only by code inside this module.
    ''' </summary>
    Private CurrentAssembly As System.Reflection.Assembly

    ''' <summary>
    ''' Both dates read as Date.MinValue until assigned, which callers can use to tell "never set"
    ''' from a real time.
    ''' </summary>
    Friend LastSyncTime As Date
    Friend LastBackupTime As Date
    Friend iLastUserId As Integer
    Friend str_daftar_email_to_download() As String
    Friend strConnectionReadTicket As String

    Public IsOnline As Boolean

    ''' <summary>
    ''' Both INI objects are Nothing until assigned, so any call on them before then throws
    ''' NullReferenceException.
    ''' </summary>
    Friend MainIni As GaltaVio.IniFile
    Friend LayoutIni As GaltaVio.IniFile
    Friend iConfig13 As Integer
    Friend iConfig14 As Integer
    Friend strWatermarkText_Nama As String
    Friend strWatermarkText_Nim As String
    Friend iConfig15 As Integer
    Friend iConfig16 As Integer
    Friend iConfig17 As Integer
    Friend iConfig18 As Integer
    Friend iConfig19 As Integer
    Friend iConfig20 As Integer
    Friend iConfig21 As Integer
    Friend iConfig22 As Integer
    Friend iConfig23 As Integer

    Friend current_cctv_data_detail_ip_gateway As String
    Friend current_cctv_data_detail_dvr_model_id As String
    Friend current_cctv_data_detail_dvr_subnetmusk As String
    Friend current_cctv_data_detail_dvr_ip As String
    Friend current_cctv_data_detail_dvr_port As String
    Friend current_cctv_data_detail_dvr_tag As String
    Friend current_cctv_data_detail_dvr_kd_counter As String
    Friend current_cctv_data_detail_dvr_channels As String
    Friend current_cctv_data_detail_dvr_ppoe_name As String
    Friend current_cctv_data_detail_dvr_ppoe_pass As String
    Friend strWatermarkText_PaketData As String
    Friend strWatermarkText_Pengirim As String
    Friend strWatermarkText_StatusCuti As String

    Friend iConfig24 As Integer
    Friend iConfig25 As Integer
    Friend iConfig26 As Integer
    Friend cctv_tamu_nama As String
    Friend cctv_tamu_prodi As String
    Friend cctv_tamu_keperluan As String
    Friend cctv_tamu_residen_id As String
    Friend iConfig27 As Integer
    Friend cctv_tamu_unit_id As String
    Friend iConfig28 As Integer
    Friend cctv_tamu_tujuan_user_id As String
    Friend iConfig29 As Integer
    Friend iConfig30 As Integer
    Friend iConfig31 As Integer
    Friend iConfig32 As Integer
    Friend iConfig33 As Integer
    Friend iConfig34 As Integer
    Friend iConfig35 As Integer
    Friend iConfig36 As Integer
    Friend iConfig37 As Integer
    Friend cctv_tamu_kategori_tamu_id As String
    Friend cctv_tamu_perlu_id As String
    Friend cctv_tamu_surat_tugas_id As String
    Friend cctv_tamu_pekerjaan_id As String
    Friend cctv_tamu_form_buat_after_from_member_id As String
    Friend iConfig38 As Integer
    ''' <summary>
    ''' Declared As Object, so calls through it are late-bound and need Option Strict Off. A wrong
    ''' member name fails only at run time.
    ''' </summary>
    Friend current_cn As Object
    Friend strDefaultMemberId As String

    ''' <summary>
    ''' Fields declared with Dim inside a Structure are Public. A default LogonInfo2 has Role 0,
    ''' which is viewer in LogonRole, and IsActive False.
    ''' </summary>
    Public Structure LogonInfo2

        Dim UserName As String
        Dim Role As LogonRole
        Dim DisplayName As String
        Dim IsActive As Boolean

    End Structure

End Module
