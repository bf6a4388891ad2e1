Imports System.IO.Ports
Module Define
    ''' <summary>
    ''' Groups the request flags and values into one record; the shared ComCmd field below holds the
    ''' instance.
    ''' </summary>
    Public Structure Cmd
        Public RConfig As Boolean
        Public WConfig As Boolean
        Public RemoteControl As Byte
        Public RData As Byte
        Public RModeConfig As Boolean
        Public RLCDDisPlay As Boolean
        Public ClrEventLog As Boolean
        Public ReadEventLog As Boolean
        Public ReadJZData As Boolean
        Public WriteJZData As UInteger
    End Structure
    ''' <summary>
    ''' China is 0, the default for an unassigned Enum, so LanguageSoft reads as China until
    ''' something sets it.
    ''' </summary>
    Public Enum Language
        English = 1
        China = 0
    End Enum
    Public StopCompare As Boolean
    Public KvarPfFlag As Boolean = True
    Public ConfigFlag As Boolean = False
    Public FlashHScroll As HScrollBar
    Public ReadJZ As Boolean = False
    ''' <summary>
    ''' One SerialPort is created when the module first loads, and every user of COM shares that
    ''' same port object.
    ''' </summary>
    Public COM As SerialPort = New SerialPort
    Public LanguageSoft As Language
    ''' <summary>
    ''' VB upper bounds are inclusive, so (1, 1) gives a 2 by 2 array.
    ''' </summary>
    Public OperatePW(1, 1) As String
    Public RdConfigLink As Long
    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until a ReDim sizes them; reading them earlier
    ''' throws.
    ''' </summary>
    Public InitConfig() As UInt16
    Public IndataConfig() As UInt16
    Public ModConfig() As UInt16
    ''' <summary>
    ''' Bound 38 gives 39 elements, indices 0 to 38, in each of these four parallel arrays.
    ''' </summary>
    Public InitConfigSync(38) As UInt16
    Public IndataConfigSync(38) As UInt16
    Public ModConfigSync(38) As UInt16
    Public SyncJZAddr(38) As UInt16
    Public ActionType() As Byte
    Public JZCSData() As UInt16
    Public JZSJData() As UInt16
    Public JZDataBuf() As UInt16
    Public WriteSync As Boolean = False
    Public SysConfig() As String
    Public Fun01Name() As String
    Public LogoDisplay As Boolean
    Public ModuleName As String
    Public KeyName As String
    ''' <summary>
    ''' 84 bytes, indices 0 to 83.
    ''' </summary>
    Public LCD_Buffer(83) As Byte
    Public fr As Form = New Form
    Public LcdBackColor As SolidBrush = New SolidBrush(Color.GreenYellow)
    Public LcdFontColor As SolidBrush = New SolidBrush(Color.Black)
    ''' <summary>
    ''' 512 rows of 24 bytes; Ezk below is 128 rows of 12 bytes.
    ''' </summary>
    Public Hzk(511, 23) As Byte
    Public Ezk(127, 11) As Byte
    Public OperatePower As Byte
    Public IfWriteConfig As Boolean
    Public RealTimeData() As UInt16
    Public InData() As UInt16
    Public BitData() As UInt16
    Public ReadWriteFlag As Boolean
    Public Curve_Type As Byte
    Public Curve_Caption As String
    Public Curve_CommBox As ComboBox
    Public ComPort As String
    Public ModAddr As Byte
    Public CRCL As Byte
    Public CRCH As Byte
    Public Tmr_Rxd_Flag As Boolean
    Public Com_Hold As Boolean
    Public Com_Err As Boolean
    Public ComData_Err As Boolean
    Public FirstConnect As Boolean
    Public ComCmd As Cmd
    Public StrWord As String
    Public WorkNum As Byte
    Public EventLog(,) As String
    ''' <summary>
    ''' Stored as Byte; the last member's value, 6, equals the number of members before it.
    ''' </summary>
    Public Enum Action As Byte
        其它 = 0
        指示 = 1
        警告 = 2
        停机 = 3
        跳闸 = 4
        状态 = 5
        总数 = 6
    End Enum
End Module
