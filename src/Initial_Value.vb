Imports HGM6500.Define

''' <summary>
''' Holds the fixed Chinese and English texts and the routines that load default alarm names, alarm
''' actions, module configuration and sync parameters into the arrays of Define. A Chinese list and
''' its "_E" list are read by the same index, so an item must be added at the same position in both.
''' </summary>
Module Initial_Value

    '事件日志名称
    Public EventLogName_C() As String = {"紧急停机报警", "高水/缸温报警停机", "低油压报警停机", "超速报警停机", "欠速报警停机", _
                                         "速度信号丢失报警停机", "发电过频报警停机", "发电欠频报警停机", "发电过压报警停机", "发电欠压报警停机", _
                                         "发电过流报警停机", "起动失败报警停机", "油压传感器开路报警", "输入口1报警停机", "输入口2报警停机", _
                                         "输入口3报警停机", "输入口4报警停机", "输入口5报警停机", "输入口6报警停机", "发电过流跳闸报警", _
                                         "输入口1跳闸报警", "输入口2跳闸报警", "输入口3跳闸报警", "输入口4跳闸报警", "输入口5跳闸报警", _
                                         "输入口6跳闸报警", "保养时间到停机", "油压2低报警停机", "水温高输入报警", "油压低输入报警", _
                                         "油温高输入报警", "箱温高输入报警", "水位低输入报警", "油位低输入报警", "超速输入报警", _
                                         "外部输入报警", "电流过流输入报警", "半油位输入报警"}
    ''' <summary>
    ''' English counterpart of EventLogName_C. Both hold 38 entries, and entry i in each names the
    ''' same event log type.
    ''' </summary>
    Public EventLogName_E() As String = {"Emergency stop", "Coolant temp high shutdown", "Oil pressure low shutdown", "Over speed shutdown", "Under speed shutdown", _
                                         "Loss of speed", "Generator high freq shutdown", "Generator low freq shutdown", "Generator high voltage shutdown", "Generator low voltage shutdown", _
                                         "Over current shutdown", "Fail to start", "Oil pressure sender open circuit", "Intput1 shutdown", "Intput2 shutdown", _
                                         "Intput3 shutdown", "Intput4 shutdown", "Intput5 shutdown", "Intput6 shutdown", "Over current trip", _
                                         "Intput1 trip", "Intput2 trip", "Intput3 trip", "Intput4 trip", "Intput5 trip", _
                                         "Intput6 trip", "Servicing shutdown", "2# Low oil pressure", "High water temperature", "Low oil pressure", _
                                         "High oil temperature", "High canopy temperature", "Low water level", "Low oil level", "Overspeed input alarm", _
                                         "Auxiliary input alarm", "Over current input", "Half oil level input"}
    '信息
    Public Enum info_Text
        通讯失败
        读取数据失败
        写入数据失败
        文件类型错误
        打开文件时出错
        提示
        警告
        错误
        读取配置完成
        模块配置写入完成
        未连接
        已连接
        清除历史记录提示
        字符不存在_请选用其它字符
        误差太大_不能写入
        警告报警
        停机报警
        跳闸报警
        关于
        同样的设置已经存在输入口
        确认将配置写入模块_非专业人员请勿操作
        密码输入不一致
        输入密码错误
        类型不匹配
        通讯已连接是否读取配置
    End Enum
    ''' <summary>
    ''' Indexed by the info_Text enum: entry n is the text for the enum member with value n. The
    ''' enum and both info_Text arrays hold 25 items. A new member needs a string at the same
    ''' position in info_Text_C and info_Text_E. A member past the end of an array throws, and a
    ''' string inserted in the wrong place shifts every later message.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败！", "读取数据失败！", "写入数据失败！", "文件类型错误！", "打开文件时出错！", _
                                        "提示", "警告", "错误", "读取配置完成！", "模块配置写入完成！", _
                                        "未连接", "已连接", "此次操作将会从模块中彻底删除所" & vbCrLf & "有的事件日志，你确信这样做吗？", _
                                        "字符不存在,请选用其它字符！", "误差太大,不能写入！", " 警 告 报 警 ", " 停 机 报 警 ", _
                                        " 跳 闸 报 警 ", "关于", "同样的设置已经存在输入口", "确认将配置写入模块？非专业人员请勿操作！", _
                                        "输入密码不一致！", "输入密码错误！", "模块类型不匹配,请输入超级管理员密码!", "通讯已连接，是否读取配置?"}

    ''' <summary>
    ''' English counterpart of info_Text_C, with the same 25 positions. vbCrLf splits the longer
    ''' messages over several lines. The alarm headings at 15 to 17 keep their leading and trailing
    ''' spaces, as the Chinese headings do.
    ''' </summary>
    Public info_Text_E() As String = {"The communication failure!", "Read data failure!", "The download data failure!", "Document type mistake!", "Open the document come amiss!", _
                                   "Info", "Warn", "Error", "The data reads to complete", "The data writes in to complete", _
                                    "COM Err", "COM OK", "This time operation will from delete all " & vbCrLf & "clearance logs thoroughly in the module, " & vbCrLf & "do you make sure to do like this?", _
                                    "Character does not exist, please choose other characters!", "The error is too big, can not write!", " WARNING ", " SHUTDOWN ", " ELRCTRICAL TRIP ", _
                                    "About", "The options of the same hases already exist to input", "You make sure config to write in the module? " & vbCrLf & "The not professional personnel pleases not the operation!", "Two input anticoincidence!", "You enter the password is incorrect!", _
                                    "Contorl's type is not matching, " & vbCrLf & "please input super administrator password", "Communication has been connected." & vbCrLf & "Read the configuration or not?"}


    ''' <summary>
    ''' X and Y are Short, so each coordinate is limited to −32768 to 32767.
    ''' </summary>
    Structure Points
        ''' <summary>
        ''' Dim inside a Structure declares a Public field, so X and Y can be read and written
        ''' directly by any code that holds a Points value, with no property in between.
        ''' </summary>
        Dim X As Short
        ''' <summary>
        ''' Points is a value type, so assigning one Points variable to another copies both X and Y.
        ''' Changing the copy leaves the source unchanged.
        ''' </summary>
        Dim Y As Short
    End Structure
    ''' <summary>
    ''' Curve is a value type that holds only an array reference. Copying a Curve copies that
    ''' reference, so two copies share the same Point elements and a write through one is seen
    ''' through the other. A ReDim on one copy gives it a new array and leaves the other copy on the
    ''' old one.
    ''' </summary>
    Structure Curve
        ''' <summary>
        ''' The array element type here is Point, not the Points structure declared above.
        ''' </summary>
        Dim Points() As Point
    End Structure


    ''' <summary>
    ''' New Curve does not allocate Points, so DisCurve.Points is Nothing until it is ReDim'd.
    ''' Indexing it before that throws.
    ''' </summary>
    Public DisCurve As New Curve

    ''' <summary>
    ''' OP_Type_1 and OP_Type_2 hold the same 12 choices. Index 0 is "not used" and index 11 is the
    ''' user-defined curve.
    ''' </summary>
    Public OP_Type_1() As String = {"不使用", "VDO 5 bar", "VDO 10 bar", "Datcon 5 bar", "Datcon 10 bar", "Datcon 7 bar", "SGX 10 bar", "CMB812", "SGH 10 bar", "Curtis", "SGD 10 bar", "用户自定义"}
    ''' <summary>
    ''' OP_Type_2 is a separate array with the same twelve strings as OP_Type_1. A list bound to one
    ''' can change without touching the other, but both must be edited to keep the two oil pressure
    ''' choices identical. With 12 entries the valid indices are 0 to 11, and any index outside that
    ''' range throws when used to look up a text.
    ''' </summary>
    Public OP_Type_2() As String = {"不使用", "VDO 5 bar", "VDO 10 bar", "Datcon 5 bar", "Datcon 10 bar", "Datcon 7 bar", "SGX 10 bar", "CMB812", "SGH 10 bar", "Curtis", "SGD 10 bar", "用户自定义"}
    ''' <summary>
    ''' WT_Type_1 and WT_Type_2 hold the same 11 choices. Index 0 is "not used" and index 10 is the
    ''' user-defined curve.
    ''' </summary>
    Public WT_Type_1() As String = {"不使用", "VDO 120 degrees C", "Datcon high", "Datcon low", "SGX 120 degrees C", "Cummins", "SGH 120 degrees C", "Curtis", "SGD 120 degrees C", "Pt100", "用户自定义"}
    ''' <summary>
    ''' WT_Type_2 repeats WT_Type_1 in its own array, with valid indices 0 to 10. That is one fewer
    ''' than the oil pressure lists, so the user-defined entry sits at 10 here but at 11 there, and
    ''' the two kinds of list cannot share a hard-coded index for it.
    ''' </summary>
    Public WT_Type_2() As String = {"不使用", "VDO 120 degrees C", "Datcon high", "Datcon low", "SGX 120 degrees C", "Cummins", "SGH 120 degrees C", "Curtis", "SGD 120 degrees C", "Pt100", "用户自定义"}
    ''' <summary>
    ''' Nine choices. Index 0 is "not used" and index 8 is the user-defined curve.
    ''' </summary>
    Public FuelLevel_Type() As String = {"不使用", "VDO Ohm range (10-180)", "VDO Tube type (90-0)", "US Ohm range (240-33)", "GM Ohm range (0-90)", "GM Ohm range Ohm range (0-30)", "Ford (73-10)", "NKZR12/24-1-04 Ohm range (100-0)", "用户自定义"}

    ''' <summary>
    ''' 42 input functions, index 0 to 41, read by the same index as DInItem_E. Index 0 is
    ''' user-defined and 41 is reserved.
    ''' </summary>
    Public DInItem() As String = {"用户自定义", "报警静音", "报警复位", "交流频率50/60Hz选择", "交流电压等级选择", _
                                    "自动返回禁止", "自动开机禁止", "市电失败辅助输入", "发电合闸辅助输入", "发电带载禁止", _
                                    "下垂使能", "灯测试", "市电合闸辅助输入", "市电带载禁止", "面板按键禁止", _
                                    "远程开机(不带载）", "远程开机(带载)", "远程开机带载(按需求)", "调度运行禁止", "模拟市电有效", _
                                    "模拟自动按键", "模拟手动按键", "模拟停机按键", "模拟试机按键", "模拟开机按键", _
                                    "模拟合闸按键", "模拟分闸按键", "MSC报警禁止", "工作模式选择", "复位维护报警", _
                                    "远程孤岛开机", "市电并联模式", "升速输入", "降速输入", "升压输入", _
                                    "降压输入", "黑启动输入", "自动模式输入", "禁止报警停机输入", "监视模式输入", _
                                    "功率管理模式", "保留"}
    ''' <summary>
    ''' Two states: 0 is active when closed, 1 is active when open. DIn_State_E uses the same order.
    ''' </summary>
    Public DIn_State() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' Four actions, 0 to 3, ordered from indication to trip-and-stop. DIn_Action_E uses the same
    ''' order.
    ''' </summary>
    Public DIn_Action() As String = {"指示", "警告", "停机", "跳闸停机"}
    ''' <summary>
    ''' Four activation ranges, 0 to 3. DIn_Rnage_E uses the same order.
    ''' </summary>
    Public DIn_Rnage() As String = {"无效", "一直有效", "起动开始有效", "安全运行结束后有效"}
    ''' <summary>
    ''' Two output states: 0 is normally open and 1 is normally closed. Out_State_E uses the same
    ''' order.
    ''' </summary>
    Public Out_State() As String = {"常开输出", "常闭输出"}
    ''' <summary>
    ''' 92 output functions, index 0 to 91, read by the same index as OutItem_E. Index 0 is "not
    ''' used".
    ''' </summary>
    Public OutItem() As String = {"未使用", "风门控制", "音响报警", "电池电压过高", "电池电压过低", _
                               "输入口7有效", "输入口8有效", "输入口9有效", "起动继电器输出", "燃油继电器输出", _
                               "定时开机有效", "充电失败", "发电合闸输出", "发电脉冲合闸输出", "市电合闸输出", _
                               "市电脉冲合闸输出", "公共欠频过频停机报警", "公共欠频过频警告报警", "公共欠压过压停机报警", "公共欠压过压警告报警", _
                               "公共报警", "公共跳闸报警", "公共停机报警", "公共警告报警", "高温度1警告", _
                                "高温度1停机报警", "散热延时正在进行", "同步检测输出", "输入口1有效", "输入口2有效", _
                                "输入口3有效", "输入口4有效", "输入口5有效", "输入口6有效", "紧急停机报警", _
                                "得电停机输出", "起动失败报警", "燃油泵控制", "发电有效", "发电过频警告", _
                                "发电过频停机报警", "发电过压警告", "发电过压停机", "发电欠频警告", "发电欠频停机", _
                                "发电欠压警告", "发电欠压停机", "百叶窗控制", "低燃油位", "速度信号丢失", _
                                "市电异常", "市电过频", "市电过压", "市电欠频", "市电欠压", _
                                "低油压1警告", "低油压1停机", "油压传感器开路", "发电分闸输出", "发电脉冲分闸输出", _
                                 "市电分闸输出", "市电脉冲分闸输出", "过流警告", "过流跳闸", "超速警告", _
                                "超速停机报警", "预热到起动开始", "预热到起动结束", "预热到暖机结束", "预热到安全运行结束", _
                                "分闸输出", "系统在手动试机模式", "系统在自动模式", "系统在手动模式", "系统在停机模式", _
                                "欠速警告", "欠速停机", "保留", "怠速/高速控制", "预供油输出", _
                                "升速输出", "充磁输出", "降速输出", "机油预润滑输出", "升压输出", _
                                "降压输出", "逆功率输出", "过功率输出", "低水温警告", "发电电压正常", "ECU电源", "ECU停机"}

    ''' <summary>
    ''' English counterparts of the sender curve lists above, with the same length and the same
    ''' first and last meaning: index 0 is "None" and the last index is "User configured".
    ''' </summary>
    Public OP_Type_1_E() As String = {"None", "VDO 5 bar", "VDO 10 bar", "Datcon 5 bar", "Datcon 10 bar", "Datcon 7 bar", "Murphy 7 bar", "CMB812", "SGH 10 bar", "Curtis", "SGD 10 bar", "User configured"}
    ''' <summary>
    ''' Twelve entries, 0 to 11, like OP_Type_1. The pairing is by position only, so code that
    ''' switches between the Chinese and English list must pass the same index to either one.
    ''' </summary>
    Public OP_Type_2_E() As String = {"None", "VDO 5 bar", "VDO 10 bar", "Datcon 5 bar", "Datcon 10 bar", "Datcon 7 bar", "Murphy 7 bar", "CMB812", "SGH 10 bar", "Curtis", "SGD 10 bar", "User configured"}
    ''' <summary>
    ''' Eleven entries, 0 to 10, matching WT_Type_1 in length, with the user-configured text at
    ''' index 10.
    ''' </summary>
    Public WT_Type_1_E() As String = {"None", "VDO 120 degrees C", "Datcon high", "Datcon low", "Murphy", "Cummins", "SGH 120 degrees C", "Curtis", "SGD 120 degrees C", "Pt100", "User configured"}
    ''' <summary>
    ''' WT_Type_2_E is its own array holding the same eleven strings as WT_Type_1_E, so editing one
    ''' does not change the other.
    ''' </summary>
    Public WT_Type_2_E() As String = {"None", "VDO 120 degrees C", "Datcon high", "Datcon low", "Murphy", "Cummins", "SGH 120 degrees C", "Curtis", "SGD 120 degrees C", "Pt100", "User configured"}
    ''' <summary>
    ''' Nine entries, 0 to 8, matching FuelLevel_Type, with User configured at index 8.
    ''' </summary>
    Public FuelLevel_Type_E() As String = {"None", "VDO Ohm range (10-180)", "VDO Tube type (90-0)", "US Ohm range (240-33)", "GM Ohm range (0-90)", "GM Ohm range Ohm range (0-30)", "Ford (73-10)", "NKZR12/24-1-04 Ohm range (100-0)", "User configured"}
    ''' <summary>
    ''' English counterpart of DInItem with the same 42 positions.
    ''' </summary>
    Public DInItem_E() As String = {"User Configured", "Alarm mute", "Alarm reset", "Alternative frequency", "Alternative voltage", _
                               "Auto Restore Inhibit", "Auto start Inhibit", "Auxiliary Mains fail", "Generator Closed Auxiliary", "Generator Load Inhibit", _
                               "Droop enable", "Lamp Test", "Mains closed auxiliary", "Mains closed inhibit", "Panel Lock", _
                               "Remote Start off load", "Remote Start on load", "Remote Start on load demand", "Scheduled Runs Inhibited", "Simulate mains availble", _
                               "Simulate Auto Button", "Simulate Manual Button", "Simulate Stop Button", "Simulate Test Button", "Simulate Start Button", _
                               "Transfer to bus", "Transfer to generator", "MSC Alarms inhibit", "Duty select", "Reset Maintenance Alarm", _
                               "Remote Start in island mode", "Mains parallel mode", "Speed raise", "Speed lower", "Voltage raise", _
                               "Voltage lower", "Black start input", "Auto mode InputReserve", "Disable  Shut Down", "Monitor Mode Input", _
                               "Power Manager Mode", "Reserve"}
    ''' <summary>
    ''' English counterparts of DIn_State, DIn_Action, DIn_Rnage and Out_State, each with the same
    ''' length and order as its Chinese list.
    ''' </summary>
    Public DIn_State_E() As String = {"Close to activate", "Open to activate"}
    ''' <summary>
    ''' Four actions, index 0 to 3, in the same order as DIn_Action, so an action index picks the
    ''' matching text in either language.
    ''' </summary>
    Public DIn_Action_E() As String = {"Indication", "Warning", "Shutdown", "Electrical trip"}
    ''' <summary>
    ''' Four ranges, 0 to 3, in the same order as DIn_Rnage. Index 0 is the never-active entry in
    ''' both lists.
    ''' </summary>
    Public DIn_Rnage_E() As String = {"Never active", "Always active", "Active from starting", "Active from safety on"}
    ''' <summary>
    ''' Two entries, 0 and 1, in the same order as Out_State. The English wording differs from the
    ''' Chinese wording, but each position keeps its meaning.
    ''' </summary>
    Public Out_State_E() As String = {"Energise", "De-energise"}
    ''' <summary>
    ''' English counterpart of OutItem with the same 92 positions.
    ''' </summary>
    Public OutItem_E() As String = {"Output not used", "Air flap relay", "Audible alarm", "Battery high volts", "Battery low volts", _
                               "Digital input 7 active", "Digital input 8 active", "Digital input 9 active", "Start rellay output", "Fuel relay output", _
                               "Calling for scheduled run", "Charging alternator failure", "Close generator", "Close generator pulse", "Close mains", _
                               "Close mains pulse", "Common under freq.shutdown", "Common under freq.WARN", "Common under voltage shutdown", "Common under voltage WARN", _
                               "Common alarm", "Common electrical trip alarm", "Common shutdown alarm", "Common WARN alarm", "Coolant temp high pre-alarm for 1#", _
                                "Coolant temp high shutdown for 1#", "Cooling timer in progress", "Check sync output", "Digital input 1 active", "Digital input 2 active", _
                                "Digital input 3 active", "Digital input 4 active", "Digital input 5 active", "Digital input 6 active", "Emergency Stop", _
                                "Energise to stop", "Fail to start", "Fuel pump control", "Generator available", "Generator high freq pre-alarm", _
                                "Generator high freq shutdown", "Generator high voltage pre-alarm", "Generator high voltage shutdown", "Generator low freq pre-alarm", "Generator low freq shutdown", _
                                "Generator low voltage pre-alarm", "Generator low voltage shutdown", "Louvre control", "Low fuel level", "Loss of speed", _
                                "Mains failure", "Mains high frequency", "Mains high voltage", "Mains low frequency", "Mains low voltage", _
                                 "Oil pressure low pre-alarm for 1#", "Oil pressure low shutdown for 1#", "Oil pressure sender open circuit", "Open generator", "Open generator pulse", _
                                  "Open mains", "Open mains pulse", "Overcurrent pre-alarm", "Overcurrent trip", "Overspeed pre-alarm", _
                                 "Overspeed shutdown", "Preheat (during pre-heat timer)", "Preheat (until end of crank)", "Preheat (until end of WARM timer)", "Preheat (until safety on)", _
                                 "Open output", "System in Test mode", "System in auto mode", "System in manual mode", "System in stop mode", _
                                 "Underspeed pre-alarm", "Underspennd shutdown", "Reserve", "Idle control", "Pre-oil supply output", _
                                 "Raise speed enegised", "Excite generator", "Drop speed enegised", "Preset to lubricate", "Raise volt output", _
                                 "Drop volt output", "Reverse power output", "Overpower output", "Low water temperature.WARN", "Generator volt normal", "ECU Power", "ECU Stop"}

    '报警状态名称
    Public Sub Fun01_Name_init()
        ' ReDim without Preserve creates a new 168-entry array on every call. Code still holding
        ' the old array reference will not see the new names. LanguageSoft is read once here:
        ' China gives the Chinese names, and any other value gives the English names. The call
        ' must be repeated after a language change for the names to follow it.
        ReDim Define.Fun01Name(167)
        ' Only the China member picks the Chinese texts, and any other value of
        ' Define.LanguageSoft takes the Else branch. Both branches assign every index from 0 to
        ' 167, so neither leaves an entry at the Nothing that ReDim put there.
        If Define.LanguageSoft = Define.Language.China Then
            ' The indices fall into fixed blocks, each ending in reserved slots. Common alarms run
            ' from 0 to 7, shutdowns from 8 to 55, electrical trips from 56 to 87, warnings from
            ' 88 to 127, and input, output, LED and mode states from 128 to 167. The same blocks
            ' are used by ActionType.
            Define.Fun01Name(0) = "公共报警"
            ' Indices 1 to 3 are the common warn, shutdown and trip entries. ActionType gives them
            ' 2, 3 and 4, the same values that the warning, shutdown and trip blocks further down
            ' receive.
            Define.Fun01Name(1) = "公共警告报警"
            Define.Fun01Name(2) = "公共停机报警"
            Define.Fun01Name(3) = "公共电气跳闸报警"
            ' Reserved slots still get a name, so a display loop over 0 to 167 never meets
            ' Nothing. The number in each Chinese reserved label is only a label. Slots 4 to 7
            ' carry 1 to 4 here, but later blocks use other offsets between label and index, so a
            ' label cannot be computed from its index by one rule.
            Define.Fun01Name(4) = "保留1"
            Define.Fun01Name(5) = "保留2"
            Define.Fun01Name(6) = "保留3"
            Define.Fun01Name(7) = "保留4"
            ' Index 8 opens the shutdown block. EventLogName_C keeps emergency stop at index 0, so
            ' Fun01Name and the event log lists use separate numbering, and an index from one must
            ' never be used to read the other.
            Define.Fun01Name(8) = "紧急停机报警"
            Define.Fun01Name(9) = "高水温报警停机"
            Define.Fun01Name(10) = "低油压报警停机"
            Define.Fun01Name(11) = "发电超速报警停机"
            ' For the ten shutdowns at 9 to 18, the warning with the same condition sits 79 places
            ' later, in the warning block. For example, over speed is 11 here and 90 there, and
            ' loss of speed is 13 here and 92 there. This offset holds for these ten entries only.
            Define.Fun01Name(12) = "发电欠速停机"
            Define.Fun01Name(13) = "速度信号丢失报警"
            Define.Fun01Name(14) = "发电过频报警停机"
            Define.Fun01Name(15) = "发电欠频停机"
            Define.Fun01Name(16) = "发电过压停机"
            Define.Fun01Name(17) = "发电欠压停机"
            Define.Fun01Name(18) = "发电过流停机"
            Define.Fun01Name(19) = "起动失败报警"
            Define.Fun01Name(20) = "油压传感器开路报警"
            ' The inputs 1 to 9 take indices 21 to 29 in this block, so input n is at 20 + n.
            ' Input 4, for example, lands on 24.
            Define.Fun01Name(21) = "输入口1停机"
            Define.Fun01Name(22) = "输入口2停机"
            Define.Fun01Name(23) = "输入口3停机"
            Define.Fun01Name(24) = "输入口4停机"
            Define.Fun01Name(25) = "输入口5停机"
            Define.Fun01Name(26) = "输入口6停机"
            Define.Fun01Name(27) = "输入口7停机"
            Define.Fun01Name(28) = "输入口8停机"
            Define.Fun01Name(29) = "输入口9停机"
            ' Indices 30 to 45 are the remaining named shutdowns. Index 45 is the last of them,
            ' which is why ActionType changes from 3 to 0 at index 46.
            Define.Fun01Name(30) = "MSC连接故障"
            Define.Fun01Name(31) = "失磁故障停机"
            Define.Fun01Name(32) = "过功率停机"
            Define.Fun01Name(33) = "电流不平衡停机"
            Define.Fun01Name(34) = "逆功率停机"
            Define.Fun01Name(35) = "CAN_ECU连接失败"
            Define.Fun01Name(36) = "CAN_ECU报警停机"
            Define.Fun01Name(37) = "低油位报警停机"
            Define.Fun01Name(38) = "合闸故障停机"
            Define.Fun01Name(39) = "分闸故障停机"
            Define.Fun01Name(40) = "发电机相序错停机"
            Define.Fun01Name(41) = "母排相序错停机"
            Define.Fun01Name(42) = "零线电流故障停机"
            Define.Fun01Name(43) = "MSC ID 错误"
            ' Maintenance due appears here at 44 as a shutdown and again at 123 as a warning. The
            ' two entries are separate slots, each with its own default action in ActionType.
            Define.Fun01Name(44) = "保养时间到"
            Define.Fun01Name(45) = "母排输入故障"
            ' Reserved labels run from 9 to 18 over indices 46 to 55, so label and index differ by
            ' 37 in this block, against 3 in the block at 4 to 7.
            Define.Fun01Name(46) = "保留9"
            Define.Fun01Name(47) = "保留10"
            Define.Fun01Name(48) = "保留11"
            Define.Fun01Name(49) = "保留12"
            Define.Fun01Name(50) = "保留13"
            Define.Fun01Name(51) = "保留14"
            Define.Fun01Name(52) = "保留15"
            Define.Fun01Name(53) = "保留16"
            Define.Fun01Name(54) = "保留17"
            Define.Fun01Name(55) = "保留18"
            ' Index 56 opens the trip block. Named trips run to 74 and reserved slots follow from
            ' 75 to 87. Over current appears three times across the table: 18 as a shutdown, 56 as
            ' a trip and 97 as a warning.
            Define.Fun01Name(56) = "发电过流电气跳闸"
            ' Trip inputs 1 to 9 sit at 57 to 65, so input n is at 56 + n. Input 9 lands on 65.
            Define.Fun01Name(57) = "输入口1跳闸"
            Define.Fun01Name(58) = "输入口2电气跳闸"
            Define.Fun01Name(59) = "输入口3电气跳闸"
            Define.Fun01Name(60) = "输入口4电气跳闸"
            Define.Fun01Name(61) = "输入口5电气跳闸"
            Define.Fun01Name(62) = "输入口6电气跳闸"
            Define.Fun01Name(63) = "输入口7电气跳闸"
            Define.Fun01Name(64) = "输入口8电气跳闸"
            Define.Fun01Name(65) = "输入口9电气跳闸"
            Define.Fun01Name(66) = "失磁故障电气跳闸"
            Define.Fun01Name(67) = "过功率电气跳闸"
            Define.Fun01Name(68) = "电流不平衡电气跳闸"
            Define.Fun01Name(69) = "逆功率电气跳闸"
            Define.Fun01Name(70) = "低油位电气跳闸"
            Define.Fun01Name(71) = "MSC通讯故障电气跳闸"
            Define.Fun01Name(72) = "MSC模块少电气跳闸"
            Define.Fun01Name(73) = "零线电流故障跳闸"
            ' Sync failure appears as a trip at 74 and as a warning at 112. Index 74 is the last
            ' named trip, matching the last 4 in ActionType.
            Define.Fun01Name(74) = "同步失败跳闸"
            ' Labels 21 to 33 cover indices 75 to 87, so label and index differ by 54 in this
            ' reserved run.
            Define.Fun01Name(75) = "保留21"
            Define.Fun01Name(76) = "保留22"
            Define.Fun01Name(77) = "保留23"
            Define.Fun01Name(78) = "保留24"
            Define.Fun01Name(79) = "保留25"
            Define.Fun01Name(80) = "保留26"
            Define.Fun01Name(81) = "保留27"
            Define.Fun01Name(82) = "保留28"
            Define.Fun01Name(83) = "保留29"
            Define.Fun01Name(84) = "保留30"
            Define.Fun01Name(85) = "保留31"
            Define.Fun01Name(86) = "保留32"
            Define.Fun01Name(87) = "保留33"
            ' Index 88 opens the warning block. It holds 36 named entries from 88 to 123, followed
            ' by the four reserved slots 124 to 127.
            Define.Fun01Name(88) = "高水温警告"
            Define.Fun01Name(89) = "低油压警告"
            Define.Fun01Name(90) = "发电超速警告"
            Define.Fun01Name(91) = "发电欠速警告"
            Define.Fun01Name(92) = "速度信号丢失警告"
            Define.Fun01Name(93) = "发电过频警告"
            Define.Fun01Name(94) = "发电欠频警告"
            Define.Fun01Name(95) = "发电过压警告"
            Define.Fun01Name(96) = "发电欠压警告"
            Define.Fun01Name(97) = "发电过流警告"
            Define.Fun01Name(98) = "停机失败警告"
            Define.Fun01Name(99) = "燃油液位低警告"
            Define.Fun01Name(100) = "充电失败警告"
            Define.Fun01Name(101) = "电池欠压警告"
            Define.Fun01Name(102) = "电池过压警告"
            ' Warning inputs run from 103 to 111, so input n is at 102 + n. Input 1 is 103 here,
            ' against 21 in the shutdown block and 57 in the trip block.
            Define.Fun01Name(103) = "输入口1警告"
            Define.Fun01Name(104) = "输入口2警告"
            Define.Fun01Name(105) = "输入口3警告"
            Define.Fun01Name(106) = "输入口4警告"
            Define.Fun01Name(107) = "输入口5警告"
            Define.Fun01Name(108) = "输入口6警告"
            Define.Fun01Name(109) = "输入口7警告"
            Define.Fun01Name(110) = "输入口8警告"
            Define.Fun01Name(111) = "输入口9警告"
            Define.Fun01Name(112) = "同步失败警告"
            Define.Fun01Name(113) = "失磁故障警告"
            Define.Fun01Name(114) = "电流不平衡警告"
            Define.Fun01Name(115) = "逆功率警告"
            Define.Fun01Name(116) = "MSC通讯警告"
            Define.Fun01Name(117) = "MSC模块少警告"
            Define.Fun01Name(118) = "过功率警告"
            Define.Fun01Name(119) = "零线电流故障警告"
            ' Indices 120 and 121 are the two sensor open-circuit warnings. The oil pressure
            ' open-circuit alarm also has a slot at 20 in the shutdown block.
            Define.Fun01Name(120) = "油压传感器开路"
            Define.Fun01Name(121) = "温度传感器开路"
            Define.Fun01Name(122) = "低水温警告"
            Define.Fun01Name(123) = "保养时间到警告"
            ' Labels 39 to 42 cover indices 124 to 127, so label and index differ by 85 here.
            Define.Fun01Name(124) = "保留39"
            Define.Fun01Name(125) = "保留40"
            Define.Fun01Name(126) = "保留41"
            Define.Fun01Name(127) = "保留42"
            ' Index 128 opens the state block. Inputs 1 to 9 take 128 to 136, so input n is at 127
            ' + n, and 137 is the emergency input state.
            Define.Fun01Name(128) = "输入口1状态"
            Define.Fun01Name(129) = "输入口2状态"
            Define.Fun01Name(130) = "输入口3状态"
            Define.Fun01Name(131) = "输入口4状态"
            Define.Fun01Name(132) = "输入口5状态"
            Define.Fun01Name(133) = "输入口6状态"
            Define.Fun01Name(134) = "输入口7状态"
            Define.Fun01Name(135) = "输入口8状态"
            Define.Fun01Name(136) = "输入口9状态"
            Define.Fun01Name(137) = "紧急输入口状态"
            ' Indices 138 and 139 name the start and fuel relay outputs. OutItem has texts with
            ' the same wording at its indices 8 and 9, but the two tables are numbered separately.
            Define.Fun01Name(138) = "起动继电器输出"
            Define.Fun01Name(139) = "燃油继电器输出"
            ' Programmable outputs 1 to 5 are at 140 to 144, that is 139 + n. Programmable LEDs 1
            ' to 4 are at 145 to 148, that is 144 + n.
            Define.Fun01Name(140) = "可编程输出口1状态"
            Define.Fun01Name(141) = "可编程输出口2状态"
            Define.Fun01Name(142) = "可编程输出口3状态"
            Define.Fun01Name(143) = "可编程输出口4状态"
            Define.Fun01Name(144) = "可编程输出口5状态"
            Define.Fun01Name(145) = "可编程LED1状态"
            Define.Fun01Name(146) = "可编程LED2状态"
            Define.Fun01Name(147) = "可编程LED3状态"
            Define.Fun01Name(148) = "可编程LED4状态"
            ' Indices 149 to 152 are the four status lamps, two for mains or bus and two for the
            ' generator, each pair ordered as normal, then close.
            Define.Fun01Name(149) = "市电_母排_正常灯"
            Define.Fun01Name(150) = "市电_母排_合闸灯"
            Define.Fun01Name(151) = "发电正常灯"
            Define.Fun01Name(152) = "发电合闸灯"
            ' The four mode entries 153 to 156 are ordered stop, manual, test, auto, and the
            ' English branch keeps this order. OutItem lists the same modes at 71 to 74 in another
            ' order (test, auto, manual, stop), so a mode index from one table does not match the
            ' other.
            Define.Fun01Name(153) = "系统在停机模式"
            Define.Fun01Name(154) = "系统在手动模式"
            Define.Fun01Name(155) = "系统在测试模式"
            Define.Fun01Name(156) = "系统在自动模式"
            ' Index 157 is the last named state. From 158 on the block holds only reserved slots,
            ' although ActionType still gives them 5.
            Define.Fun01Name(157) = "系统开机"
            ' Labels 44 to 53 cover indices 158 to 167, so label and index differ by 114 in this
            ' last run.
            Define.Fun01Name(158) = "保留44"
            Define.Fun01Name(159) = "保留45"
            Define.Fun01Name(160) = "保留46"
            Define.Fun01Name(161) = "保留47"
            Define.Fun01Name(162) = "保留48"
            Define.Fun01Name(163) = "保留49"
            Define.Fun01Name(164) = "保留50"
            Define.Fun01Name(165) = "保留51"
            Define.Fun01Name(166) = "保留52"
            Define.Fun01Name(167) = "保留53"
        Else
            ' The English branch fills the same 168 indices with the same meaning per index.
            ' Reserved slots are all named "Reserve" without the running number used in the
            ' Chinese names.
            Define.Fun01Name(0) = "Common alarm"
            ' Indices 1 to 3 keep the meanings of the Chinese branch. Only the text changes, so
            ' ActionType applies unchanged to both languages.
            Define.Fun01Name(1) = "Common warn"
            Define.Fun01Name(2) = "Common shutdown"
            Define.Fun01Name(3) = "Common electrical trip"
            ' Every reserved slot in this branch has the identical text Reserve. English names are
            ' therefore not unique across the table, and a lookup by name cannot tell one reserved
            ' slot from another.
            Define.Fun01Name(4) = "Reserve"
            Define.Fun01Name(5) = "Reserve"
            Define.Fun01Name(6) = "Reserve"
            Define.Fun01Name(7) = "Reserve"
            ' The shutdown block starts at 8 and its named entries end at 45, the same bounds as
            ' in the Chinese branch.
            Define.Fun01Name(8) = "Emergency stop"
            Define.Fun01Name(9) = "Water temp.hight shutdown"
            Define.Fun01Name(10) = "Oil pressure low shutdown"
            Define.Fun01Name(11) = "Gens over speed shutdown"
            Define.Fun01Name(12) = "Gens low speed shutdown"
            Define.Fun01Name(13) = "Loss of Speed shutdown"
            Define.Fun01Name(14) = "Gens over freq.shutdown"
            Define.Fun01Name(15) = "Gens low freq.shutdown"
            Define.Fun01Name(16) = "Gens over volt shutdown"
            Define.Fun01Name(17) = "Gens low volt shutdown"
            Define.Fun01Name(18) = "Gens over current shutdown"
            Define.Fun01Name(19) = "Start failure alarm"
            Define.Fun01Name(20) = "Oil pressure open circuit"
            ' Input n shutdown is again at 20 + n, from 21 to 29, as in the Chinese branch.
            Define.Fun01Name(21) = "Input 1 shutdown"
            Define.Fun01Name(22) = "Input 2 shutdown"
            Define.Fun01Name(23) = "Input 3 shutdown"
            Define.Fun01Name(24) = "Input 4 shutdown"
            Define.Fun01Name(25) = "Input 5 shutdown"
            Define.Fun01Name(26) = "Input 6 shutdown"
            Define.Fun01Name(27) = "Input 7 shutdown"
            Define.Fun01Name(28) = "Input 8 shutdown"
            Define.Fun01Name(29) = "Input 9 shutdown"
            Define.Fun01Name(30) = "MSC link Failure"
            Define.Fun01Name(31) = "Loss of excitation shutdown"
            Define.Fun01Name(32) = "Kw overload shutdown"
            Define.Fun01Name(33) = "Unbalance current shutdown"
            Define.Fun01Name(34) = "Reverse power shutdown"
            Define.Fun01Name(35) = "CAN ECU link Fail"
            Define.Fun01Name(36) = "CAN ECU alarm shutdown"
            Define.Fun01Name(37) = "Low fuel level shutdown"
            Define.Fun01Name(38) = "Close Fail shutdown"
            Define.Fun01Name(39) = "Open Fail shutdown"
            Define.Fun01Name(40) = "Gens Reverse Phase"
            Define.Fun01Name(41) = "Bus Reverse Phase"
            Define.Fun01Name(42) = "Earth fault shutdown"
            Define.Fun01Name(43) = "MSC ID Error"
            ' Maintenance due at 44 and Maintenance due warn at 123 mirror the two Chinese entries
            ' at the same indices.
            Define.Fun01Name(44) = "Maintenance due"
            Define.Fun01Name(45) = "Bus Input Fault"
            Define.Fun01Name(46) = "Reserve"
            Define.Fun01Name(47) = "Reserve"
            Define.Fun01Name(48) = "Reserve"
            Define.Fun01Name(49) = "Reserve"
            Define.Fun01Name(50) = "Reserve"
            Define.Fun01Name(51) = "Reserve"
            Define.Fun01Name(52) = "Reserve"
            Define.Fun01Name(53) = "Reserve"
            Define.Fun01Name(54) = "Reserve"
            Define.Fun01Name(55) = "Reserve"
            ' Index 56 opens the trip block. Names run to 74, and 75 to 87 are Reserve, the same
            ' bounds as in the Chinese branch.
            Define.Fun01Name(56) = "Gens over current trip"
            Define.Fun01Name(57) = "Input 1 trip"
            Define.Fun01Name(58) = "Input 2 trip"
            Define.Fun01Name(59) = "Input 3 trip"
            Define.Fun01Name(60) = "Input 4 trip"
            Define.Fun01Name(61) = "Input 5 trip"
            Define.Fun01Name(62) = "Input 6 trip"
            Define.Fun01Name(63) = "Input 7 trip"
            Define.Fun01Name(64) = "Input 8 trip"
            Define.Fun01Name(65) = "Input 9 trip"
            Define.Fun01Name(66) = "Loss of excitation trip"
            Define.Fun01Name(67) = "Kw Overload trip"
            Define.Fun01Name(68) = "Negative Phase Sequen trip"
            Define.Fun01Name(69) = "Reverse power trip"
            Define.Fun01Name(70) = "Low fuel level trip"
            Define.Fun01Name(71) = "MSC com. fault trip"
            Define.Fun01Name(72) = "Msc Too Few Sets trip"
            Define.Fun01Name(73) = "Earth Fault trip"
            Define.Fun01Name(74) = "Sync fail trip"
            Define.Fun01Name(75) = "Reserve"
            Define.Fun01Name(76) = "Reserve"
            Define.Fun01Name(77) = "Reserve"
            Define.Fun01Name(78) = "Reserve"
            Define.Fun01Name(79) = "Reserve"
            Define.Fun01Name(80) = "Reserve"
            Define.Fun01Name(81) = "Reserve"
            Define.Fun01Name(82) = "Reserve"
            Define.Fun01Name(83) = "Reserve"
            Define.Fun01Name(84) = "Reserve"
            Define.Fun01Name(85) = "Reserve"
            Define.Fun01Name(86) = "Reserve"
            Define.Fun01Name(87) = "Reserve"
            ' The warning block starts at 88, and the ten entries 88 to 97 again pair with the
            ' shutdowns at 9 to 18 by the offset of 79.
            Define.Fun01Name(88) = "Water temp.hight warn"
            Define.Fun01Name(89) = "Oil pressure low warn"
            Define.Fun01Name(90) = "Gens over speed warn"
            Define.Fun01Name(91) = "Gens low speed warn"
            Define.Fun01Name(92) = "Loss of speed warn"
            Define.Fun01Name(93) = "Gens over freq.warn"
            Define.Fun01Name(94) = "Gens low freq.warn"
            Define.Fun01Name(95) = "Gens over volt warn"
            Define.Fun01Name(96) = "Gens low volt warn"
            Define.Fun01Name(97) = "Gens over current warn"
            Define.Fun01Name(98) = "Stop failure alarm"
            Define.Fun01Name(99) = "Low oil level warn"
            Define.Fun01Name(100) = "Charging fail warn"
            Define.Fun01Name(101) = "Battery low volt"
            Define.Fun01Name(102) = "Battery over volt"
            Define.Fun01Name(103) = "Input 1 warn"
            Define.Fun01Name(104) = "Input 2 warn"
            Define.Fun01Name(105) = "Input 3 warn"
            Define.Fun01Name(106) = "Input 4 warn"
            Define.Fun01Name(107) = "Input 5 warn"
            Define.Fun01Name(108) = "Input 6 warn"
            Define.Fun01Name(109) = "Input 7 warn"
            Define.Fun01Name(110) = "Input 8 warn"
            Define.Fun01Name(111) = "Input 9 warn"
            Define.Fun01Name(112) = "Sync fail warn"
            Define.Fun01Name(113) = "Loss of excitation warn"
            Define.Fun01Name(114) = "Negative Phase Sequen warn"
            Define.Fun01Name(115) = "Reverse power warn"
            Define.Fun01Name(116) = "Msc Data Error warn"
            Define.Fun01Name(117) = "Msc Too Few Sets warn"
            Define.Fun01Name(118) = "Kw Overload warn"
            Define.Fun01Name(119) = "Earth Fault warn"
            Define.Fun01Name(120) = "Oil press sensor open circuit"
            Define.Fun01Name(121) = "Temperature sensor open circuit"
            Define.Fun01Name(122) = "Low water temperature warn"
            Define.Fun01Name(123) = "Maintenance due warn"
            Define.Fun01Name(124) = "Reserve"
            Define.Fun01Name(125) = "Reserve"
            Define.Fun01Name(126) = "Reserve"
            Define.Fun01Name(127) = "Reserve"
            ' The state block from 128 to 167 uses the same layout as in Chinese: inputs at 127 +
            ' n, outputs at 139 + n and LEDs at 144 + n.
            Define.Fun01Name(128) = "Input 1 state"
            Define.Fun01Name(129) = "Input 2 state"
            Define.Fun01Name(130) = "Input 3 state"
            Define.Fun01Name(131) = "Input 4 state"
            Define.Fun01Name(132) = "Input 5 state"
            Define.Fun01Name(133) = "Input 6 state"
            Define.Fun01Name(134) = "Input 7 state"
            Define.Fun01Name(135) = "Input 8 state"
            Define.Fun01Name(136) = "Input 9 state"
            Define.Fun01Name(137) = "Emerg stop input state"
            Define.Fun01Name(138) = "Start relay output"
            Define.Fun01Name(139) = "Fuel relay output"
            Define.Fun01Name(140) = "Programmable output 1 State"
            Define.Fun01Name(141) = "Programmable output 2 State"
            Define.Fun01Name(142) = "Programmable output 3 State"
            Define.Fun01Name(143) = "Programmable output 4 State"
            Define.Fun01Name(144) = "Programmable output 5 State"
            Define.Fun01Name(145) = "Programmable LED 1 State"
            Define.Fun01Name(146) = "Programmable LED 2 State"
            Define.Fun01Name(147) = "Programmable LED 3 State"
            Define.Fun01Name(148) = "Programmable LED 4 State"
            Define.Fun01Name(149) = "Mains/Bus normal LED"
            Define.Fun01Name(150) = "Mains/Bus close LED"
            Define.Fun01Name(151) = "Gens normal LED"
            Define.Fun01Name(152) = "Gens close LED"
            ' The mode names here are shorter than the Chinese texts but keep the order stop,
            ' manual, test, auto at 153 to 156.
            Define.Fun01Name(153) = "Stop mode"
            Define.Fun01Name(154) = "Manual mode"
            Define.Fun01Name(155) = "Test mode"
            Define.Fun01Name(156) = "Auto mode"
            Define.Fun01Name(157) = "System start"
            Define.Fun01Name(158) = "Reserve"
            Define.Fun01Name(159) = "Reserve"
            Define.Fun01Name(160) = "Reserve"
            Define.Fun01Name(161) = "Reserve"
            Define.Fun01Name(162) = "Reserve"
            Define.Fun01Name(163) = "Reserve"
            Define.Fun01Name(164) = "Reserve"
            Define.Fun01Name(165) = "Reserve"
            Define.Fun01Name(166) = "Reserve"
            ' Index 167 is the upper bound set by the ReDim. A name added past it needs that bound
            ' raised first, and the same bound in HGM6500_Fun01_Action_init as well, or the
            ' assignment throws.
            Define.Fun01Name(167) = "Reserve"
        End If
    End Sub

    '报警动作类型
    Public Sub HGM6500_Fun01_Action_init()
        ' ReDim gives 168 entries (0 to 167), the same bounds as Fun01Name, so ActionType(i) is
        ' the default action of the alarm named at Fun01Name(i). Unlike the names, these values do
        ' not depend on the language, so this routine need not be called again on a language
        ' switch. Inserting an alarm means shifting both tables by the same index.
        ReDim Define.ActionType(167)
        ' The values follow the name blocks. Warning names get 2, shutdown names get 3, trip names
        ' get 4 and state names get 5. Reserved slots get 0, and so does index 0, the common
        ' alarm, while the common warn, shutdown and trip entries at 1 to 3 get 2, 3 and 4.
        Define.ActionType(0) = 0
        ' The common warn entry gets 2, the value the whole warning block from 88 receives.
        Define.ActionType(1) = 2
        Define.ActionType(2) = 3
        Define.ActionType(3) = 4
        ' The reserved slots 4 to 7 get 0. That leaves the common alarm at index 0 as the only
        ' named entry in the table whose default is 0.
        Define.ActionType(4) = 0
        Define.ActionType(5) = 0
        Define.ActionType(6) = 0
        Define.ActionType(7) = 0
        ' Every index from 8 to 45, all of the named shutdowns, gets 3. That range matches the
        ' shutdown names of Fun01Name exactly.
        Define.ActionType(8) = 3
        Define.ActionType(9) = 3
        Define.ActionType(10) = 3
        Define.ActionType(11) = 3
        Define.ActionType(12) = 3
        Define.ActionType(13) = 3
        Define.ActionType(14) = 3
        Define.ActionType(15) = 3
        Define.ActionType(16) = 3
        Define.ActionType(17) = 3
        Define.ActionType(18) = 3
        Define.ActionType(19) = 3
        Define.ActionType(20) = 3
        Define.ActionType(21) = 3
        Define.ActionType(22) = 3
        Define.ActionType(23) = 3
        Define.ActionType(24) = 3
        Define.ActionType(25) = 3
        Define.ActionType(26) = 3
        Define.ActionType(27) = 3
        Define.ActionType(28) = 3
        Define.ActionType(29) = 3
        Define.ActionType(30) = 3
        Define.ActionType(31) = 3
        Define.ActionType(32) = 3
        Define.ActionType(33) = 3
        Define.ActionType(34) = 3
        Define.ActionType(35) = 3
        Define.ActionType(36) = 3
        Define.ActionType(37) = 3
        Define.ActionType(38) = 3
        Define.ActionType(39) = 3
        Define.ActionType(40) = 3
        Define.ActionType(41) = 3
        Define.ActionType(42) = 3
        Define.ActionType(43) = 3
        Define.ActionType(44) = 3
        ' Index 45 is the last 3. If a shutdown is named in one of the reserved slots from 46 on,
        ' its value here must change from 0 at the same index.
        Define.ActionType(45) = 3
        ' The reserved slots 46 to 55 at the end of the shutdown block are 0.
        Define.ActionType(46) = 0
        Define.ActionType(47) = 0
        Define.ActionType(48) = 0
        Define.ActionType(49) = 0
        Define.ActionType(50) = 0
        Define.ActionType(51) = 0
        Define.ActionType(52) = 0
        Define.ActionType(53) = 0
        Define.ActionType(54) = 0
        Define.ActionType(55) = 0
        ' Indices 56 to 74, all of the named trips, get 4.
        Define.ActionType(56) = 4
        Define.ActionType(57) = 4
        Define.ActionType(58) = 4
        Define.ActionType(59) = 4
        Define.ActionType(60) = 4
        Define.ActionType(61) = 4
        Define.ActionType(62) = 4
        Define.ActionType(63) = 4
        Define.ActionType(64) = 4
        Define.ActionType(65) = 4
        Define.ActionType(66) = 4
        Define.ActionType(67) = 4
        Define.ActionType(68) = 4
        Define.ActionType(69) = 4
        Define.ActionType(70) = 4
        Define.ActionType(71) = 4
        Define.ActionType(72) = 4
        Define.ActionType(73) = 4
        ' Index 74, the last named trip, is the last 4. The reserved run of the trip block starts
        ' right after it.
        Define.ActionType(74) = 4
        ' The reserved slots 75 to 87 at the end of the trip block are 0.
        Define.ActionType(75) = 0
        Define.ActionType(76) = 0
        Define.ActionType(77) = 0
        Define.ActionType(78) = 0
        Define.ActionType(79) = 0
        Define.ActionType(80) = 0
        Define.ActionType(81) = 0
        Define.ActionType(82) = 0
        Define.ActionType(83) = 0
        Define.ActionType(84) = 0
        Define.ActionType(85) = 0
        Define.ActionType(86) = 0
        Define.ActionType(87) = 0
        ' Indices 88 to 123, all of the named warnings, get 2. The common warn entry at 1 uses the
        ' same value.
        Define.ActionType(88) = 2
        Define.ActionType(89) = 2
        Define.ActionType(90) = 2
        Define.ActionType(91) = 2
        Define.ActionType(92) = 2
        Define.ActionType(93) = 2
        Define.ActionType(94) = 2
        Define.ActionType(95) = 2
        Define.ActionType(96) = 2
        Define.ActionType(97) = 2
        Define.ActionType(98) = 2
        Define.ActionType(99) = 2
        Define.ActionType(100) = 2
        Define.ActionType(101) = 2
        Define.ActionType(102) = 2
        Define.ActionType(103) = 2
        Define.ActionType(104) = 2
        Define.ActionType(105) = 2
        Define.ActionType(106) = 2
        Define.ActionType(107) = 2
        Define.ActionType(108) = 2
        Define.ActionType(109) = 2
        Define.ActionType(110) = 2
        Define.ActionType(111) = 2
        Define.ActionType(112) = 2
        Define.ActionType(113) = 2
        Define.ActionType(114) = 2
        Define.ActionType(115) = 2
        Define.ActionType(116) = 2
        Define.ActionType(117) = 2
        Define.ActionType(118) = 2
        Define.ActionType(119) = 2
        Define.ActionType(120) = 2
        Define.ActionType(121) = 2
        Define.ActionType(122) = 2
        ' Index 123 is the last 2, matching the last named warning in Fun01Name.
        Define.ActionType(123) = 2
        ' The reserved slots 124 to 127 at the end of the warning block are 0.
        Define.ActionType(124) = 0
        Define.ActionType(125) = 0
        Define.ActionType(126) = 0
        Define.ActionType(127) = 0
        ' The whole state block from 128 to 167 is 5, including its reserved slots 158 to 167. In
        ' every other block the reserved slots are 0.
        Define.ActionType(128) = 5
        Define.ActionType(129) = 5
        Define.ActionType(130) = 5
        Define.ActionType(131) = 5
        Define.ActionType(132) = 5
        Define.ActionType(133) = 5
        Define.ActionType(134) = 5
        Define.ActionType(135) = 5
        Define.ActionType(136) = 5
        Define.ActionType(137) = 5
        Define.ActionType(138) = 5
        Define.ActionType(139) = 5
        Define.ActionType(140) = 5
        Define.ActionType(141) = 5
        Define.ActionType(142) = 5
        Define.ActionType(143) = 5
        Define.ActionType(144) = 5
        Define.ActionType(145) = 5
        Define.ActionType(146) = 5
        Define.ActionType(147) = 5
        Define.ActionType(148) = 5
        Define.ActionType(149) = 5
        Define.ActionType(150) = 5
        Define.ActionType(151) = 5
        Define.ActionType(152) = 5
        Define.ActionType(153) = 5
        Define.ActionType(154) = 5
        Define.ActionType(155) = 5
        Define.ActionType(156) = 5
        Define.ActionType(157) = 5
        ' Index 158 is the first reserved slot of the state block, and it still gets 5, the same
        ' as the named states before it.
        Define.ActionType(158) = 5
        Define.ActionType(159) = 5
        Define.ActionType(160) = 5
        Define.ActionType(161) = 5
        Define.ActionType(162) = 5
        Define.ActionType(163) = 5
        Define.ActionType(164) = 5
        Define.ActionType(165) = 5
        Define.ActionType(166) = 5
        Define.ActionType(167) = 5
    End Sub

    '默认配置
    Public Sub IndataConfig_Init()
        ' ReDim without Preserve allocates a fresh array of 490 entries (0 to 489), so any edited
        ' defaults are discarded on each call. Every index from 0 to 489 is assigned below, and no
        ' entry is left at its ReDim default.
        ReDim Define.InitConfig(489)
        ' Each default is written to a fixed index, so the index alone fixes which setting the
        ' value belongs to. Reordering these lines changes nothing, but changing an index number
        ' moves that default to another setting.
        Define.InitConfig(0) = 1
        ' Indices 0 to 21 hold small values, none above 124, before the run of paired values that
        ' starts at 22.
        Define.InitConfig(1) = 124
        Define.InitConfig(2) = 103
        Define.InitConfig(3) = 90
        Define.InitConfig(4) = 95
        Define.InitConfig(5) = 10
        Define.InitConfig(6) = 5
        Define.InitConfig(7) = 0
        Define.InitConfig(8) = 8
        Define.InitConfig(9) = 10
        Define.InitConfig(10) = 10
        Define.InitConfig(11) = 2
        Define.InitConfig(12) = 10
        Define.InitConfig(13) = 30
        Define.InitConfig(14) = 20
        Define.InitConfig(15) = 30
        Define.InitConfig(16) = 60
        Define.InitConfig(17) = 10
        Define.InitConfig(18) = 2
        Define.InitConfig(19) = 30
        Define.InitConfig(20) = 50
        Define.InitConfig(21) = 2
        ' Indices 22 to 39 form nine pairs with the larger value second each time: 184 and 276,
        ' 450 and 550, 184 and 196, 265 and 273, 400 and 420, 550 and 570, 100 and 118, 1270 and
        ' 1350, 1650 and 1710.
        Define.InitConfig(22) = 184
        Define.InitConfig(23) = 276
        Define.InitConfig(24) = 450
        Define.InitConfig(25) = 550
        Define.InitConfig(26) = 184
        Define.InitConfig(27) = 196
        Define.InitConfig(28) = 265
        Define.InitConfig(29) = 273
        Define.InitConfig(30) = 400
        Define.InitConfig(31) = 420
        Define.InitConfig(32) = 550
        Define.InitConfig(33) = 570
        Define.InitConfig(34) = 100
        Define.InitConfig(35) = 118
        Define.InitConfig(36) = 1270
        Define.InitConfig(37) = 1350
        Define.InitConfig(38) = 1650
        Define.InitConfig(39) = 1710
        Define.InitConfig(40) = 10
        Define.InitConfig(41) = 80
        Define.InitConfig(42) = 330
        Define.InitConfig(43) = 60
        Define.InitConfig(44) = 0
        ' Indices 44 to 56 are mostly small, with three larger literals: 1234 at 45, 7423 at 48
        ' and 20031 at 49. 20031 is the largest default outside the groups at 410 to 416 and 420
        ' to 426.
        Define.InitConfig(45) = 1234
        Define.InitConfig(46) = 4
        Define.InitConfig(47) = 0
        Define.InitConfig(48) = 7423
        Define.InitConfig(49) = 20031
        Define.InitConfig(50) = 0
        Define.InitConfig(51) = 3
        Define.InitConfig(52) = 0
        Define.InitConfig(53) = 0
        Define.InitConfig(54) = 2
        Define.InitConfig(55) = 0
        Define.InitConfig(56) = 0
        ' Indices 57 to 65 rise in uneven steps of 90, 140, 120, 120, 140, 150, 160 and 180,
        ' ending at 1360. The next step, to 1500 at 66, is 140.
        Define.InitConfig(57) = 260
        Define.InitConfig(58) = 350
        Define.InitConfig(59) = 490
        Define.InitConfig(60) = 610
        Define.InitConfig(61) = 730
        Define.InitConfig(62) = 870
        Define.InitConfig(63) = 1020
        Define.InitConfig(64) = 1180
        Define.InitConfig(65) = 1360
        ' 57 to 70 rise from 260 to 1500. Entries 66 to 70 are all held at 1500.
        Define.InitConfig(66) = 1500
        Define.InitConfig(67) = 1500
        Define.InitConfig(68) = 1500
        Define.InitConfig(69) = 1500
        Define.InitConfig(70) = 1500
        ' 71 to 86 are 16 entries stepping by 16: entry i holds 16 × (i − 71), so index 86 gives
        ' 240.
        Define.InitConfig(71) = 0
        Define.InitConfig(72) = 16
        Define.InitConfig(73) = 32
        Define.InitConfig(74) = 48
        Define.InitConfig(75) = 64
        Define.InitConfig(76) = 80
        Define.InitConfig(77) = 96
        Define.InitConfig(78) = 112
        Define.InitConfig(79) = 128
        Define.InitConfig(80) = 144
        Define.InitConfig(81) = 160
        Define.InitConfig(82) = 176
        Define.InitConfig(83) = 192
        Define.InitConfig(84) = 208
        Define.InitConfig(85) = 224
        Define.InitConfig(86) = 240
        ' Both 87 and 120 hold 1, and each sits right before a 16-entry block, 88 to 103 and 121
        ' to 136. Around them, 71 to 86, 104 to 119 and 137 to 152 are the evenly stepped 16-entry
        ' series.
        Define.InitConfig(87) = 1
        ' Indices 88 to 103 fall from 163 to 35 without ever rising. The values are 163, 110, 85,
        ' 73, 64, 56, 53, 48, 44, 41, 39, 37, 36, and then 35 three times at 101 to 103.
        Define.InitConfig(88) = 163
        Define.InitConfig(89) = 110
        Define.InitConfig(90) = 85
        Define.InitConfig(91) = 73
        Define.InitConfig(92) = 64
        Define.InitConfig(93) = 56
        Define.InitConfig(94) = 53
        Define.InitConfig(95) = 48
        Define.InitConfig(96) = 44
        Define.InitConfig(97) = 41
        Define.InitConfig(98) = 39
        Define.InitConfig(99) = 37
        Define.InitConfig(100) = 36
        Define.InitConfig(101) = 35
        Define.InitConfig(102) = 35
        Define.InitConfig(103) = 35
        ' 104 to 119 are 16 entries stepping by 32: entry i holds 32 × (i − 104), so index 119
        ' gives 480. 137 to 152 repeat this same series.
        Define.InitConfig(104) = 0
        Define.InitConfig(105) = 32
        Define.InitConfig(106) = 64
        Define.InitConfig(107) = 96
        Define.InitConfig(108) = 128
        Define.InitConfig(109) = 160
        Define.InitConfig(110) = 192
        Define.InitConfig(111) = 224
        Define.InitConfig(112) = 256
        Define.InitConfig(113) = 288
        Define.InitConfig(114) = 320
        Define.InitConfig(115) = 352
        Define.InitConfig(116) = 384
        Define.InitConfig(117) = 416
        Define.InitConfig(118) = 448
        Define.InitConfig(119) = 480
        Define.InitConfig(120) = 1
        ' 121 to 136 rise from 0 to 255, and the last two entries, 135 and 136, are both held at
        ' 255.
        Define.InitConfig(121) = 0
        Define.InitConfig(122) = 14
        Define.InitConfig(123) = 32
        Define.InitConfig(124) = 51
        Define.InitConfig(125) = 69
        Define.InitConfig(126) = 88
        Define.InitConfig(127) = 107
        Define.InitConfig(128) = 126
        Define.InitConfig(129) = 145
        Define.InitConfig(130) = 163
        Define.InitConfig(131) = 182
        Define.InitConfig(132) = 201
        Define.InitConfig(133) = 220
        Define.InitConfig(134) = 239
        Define.InitConfig(135) = 255
        Define.InitConfig(136) = 255
        ' Same 0 to 480 series, in steps of 32, as 104 to 119: entry i holds 32 × (i − 137).
        Define.InitConfig(137) = 0
        Define.InitConfig(138) = 32
        Define.InitConfig(139) = 64
        Define.InitConfig(140) = 96
        Define.InitConfig(141) = 128
        Define.InitConfig(142) = 160
        Define.InitConfig(143) = 192
        Define.InitConfig(144) = 224
        Define.InitConfig(145) = 256
        Define.InitConfig(146) = 288
        Define.InitConfig(147) = 320
        Define.InitConfig(148) = 352
        Define.InitConfig(149) = 384
        Define.InitConfig(150) = 416
        Define.InitConfig(151) = 448
        Define.InitConfig(152) = 480
        Define.InitConfig(153) = 0
        ' Indices 153 to 158 hold 0, 70, 75, 0, 0 and 500. The value 500 also appears at 183, 184,
        ' 261 and 281.
        Define.InitConfig(154) = 70
        Define.InitConfig(155) = 75
        Define.InitConfig(156) = 0
        Define.InitConfig(157) = 0
        Define.InitConfig(158) = 500
        Define.InitConfig(159) = 89
        Define.InitConfig(160) = 20
        Define.InitConfig(161) = 78
        Define.InitConfig(162) = 13
        Define.InitConfig(163) = 59
        Define.InitConfig(164) = 0
        Define.InitConfig(165) = 72
        Define.InitConfig(166) = 36
        Define.InitConfig(167) = 22
        Define.InitConfig(168) = 20
        Define.InitConfig(169) = 138
        Define.InitConfig(170) = 88
        Define.InitConfig(171) = 60
        Define.InitConfig(172) = 60
        Define.InitConfig(173) = 20
        Define.InitConfig(174) = 20
        ' Indices 175 and 176 hold 207 and 253, and 179 and 180 repeat that same pair. The pairs
        ' between them, 480 and 520 at 177 and 178 and 450 and 520 at 181 and 182, share only
        ' their second value.
        Define.InitConfig(175) = 207
        Define.InitConfig(176) = 253
        Define.InitConfig(177) = 480
        Define.InitConfig(178) = 520
        Define.InitConfig(179) = 207
        Define.InitConfig(180) = 253
        Define.InitConfig(181) = 450
        Define.InitConfig(182) = 520
        Define.InitConfig(183) = 500
        Define.InitConfig(184) = 500
        Define.InitConfig(185) = 36
        Define.InitConfig(186) = 2
        Define.InitConfig(187) = 150
        Define.InitConfig(188) = 450
        Define.InitConfig(189) = 200
        ' Indices 190 and 191 hold 1380 and 1620, again a pair with the larger value second.
        Define.InitConfig(190) = 1380
        Define.InitConfig(191) = 1620
        Define.InitConfig(192) = 1
        Define.InitConfig(193) = 90
        Define.InitConfig(194) = 320
        Define.InitConfig(195) = 3
        Define.InitConfig(196) = 0
        Define.InitConfig(197) = 0
        Define.InitConfig(198) = 25
        Define.InitConfig(199) = 75
        Define.InitConfig(200) = 1
        Define.InitConfig(201) = 50
        Define.InitConfig(202) = 3612
        Define.InitConfig(203) = 1
        Define.InitConfig(204) = 0
        Define.InitConfig(205) = 0
        Define.InitConfig(206) = 0
        Define.InitConfig(207) = 0
        Define.InitConfig(208) = 0
        Define.InitConfig(209) = 2
        Define.InitConfig(210) = 0
        Define.InitConfig(211) = 0
        Define.InitConfig(212) = 0
        Define.InitConfig(213) = 100
        Define.InitConfig(214) = 100
        Define.InitConfig(215) = 17
        Define.InitConfig(216) = 0
        Define.InitConfig(217) = 0
        ' From 218 to 250 the value 20 falls on every fourth index (218, 222, 226, 230, 234, 238,
        ' 242, 246, 250), mostly with zeros between. The exceptions are 35 at 221 and 225, 8 at
        ' 227 and 28 at 235.
        Define.InitConfig(218) = 20
        Define.InitConfig(219) = 0
        Define.InitConfig(220) = 0
        Define.InitConfig(221) = 35
        Define.InitConfig(222) = 20
        Define.InitConfig(223) = 0
        Define.InitConfig(224) = 0
        Define.InitConfig(225) = 35
        Define.InitConfig(226) = 20
        Define.InitConfig(227) = 8
        Define.InitConfig(228) = 0
        Define.InitConfig(229) = 0
        Define.InitConfig(230) = 20
        Define.InitConfig(231) = 0
        Define.InitConfig(232) = 0
        Define.InitConfig(233) = 0
        Define.InitConfig(234) = 20
        Define.InitConfig(235) = 28
        Define.InitConfig(236) = 0
        Define.InitConfig(237) = 0
        Define.InitConfig(238) = 20
        Define.InitConfig(239) = 0
        Define.InitConfig(240) = 0
        Define.InitConfig(241) = 0
        Define.InitConfig(242) = 20
        Define.InitConfig(243) = 0
        Define.InitConfig(244) = 0
        Define.InitConfig(245) = 0
        Define.InitConfig(246) = 20
        Define.InitConfig(247) = 0
        Define.InitConfig(248) = 0
        Define.InitConfig(249) = 0
        Define.InitConfig(250) = 20
        Define.InitConfig(251) = 0
        ' Indices 252 to 256 are five entries of 20 in a row.
        Define.InitConfig(252) = 20
        Define.InitConfig(253) = 20
        Define.InitConfig(254) = 20
        Define.InitConfig(255) = 20
        Define.InitConfig(256) = 20
        Define.InitConfig(257) = 0
        Define.InitConfig(258) = 10
        Define.InitConfig(259) = 2
        Define.InitConfig(260) = 0
        Define.InitConfig(261) = 500
        Define.InitConfig(262) = 0
        Define.InitConfig(263) = 0
        Define.InitConfig(264) = 0
        Define.InitConfig(265) = 0
        Define.InitConfig(266) = 10
        Define.InitConfig(267) = 0
        Define.InitConfig(268) = 1
        Define.InitConfig(269) = 20
        Define.InitConfig(270) = 60
        Define.InitConfig(271) = 0
        ' Indices 272 and 273 hold 209 and 253. Then 274 holds 471 and 276 holds 505, each
        ' followed by a 1 at 275 and 277.
        Define.InitConfig(272) = 209
        Define.InitConfig(273) = 253
        Define.InitConfig(274) = 471
        Define.InitConfig(275) = 1
        Define.InitConfig(276) = 505
        Define.InitConfig(277) = 1
        Define.InitConfig(278) = 230
        Define.InitConfig(279) = 0
        Define.InitConfig(280) = 0
        Define.InitConfig(281) = 500
        Define.InitConfig(282) = 0
        Define.InitConfig(283) = 0
        Define.InitConfig(284) = 20
        Define.InitConfig(285) = 0
        Define.InitConfig(286) = 200
        Define.InitConfig(287) = 33
        Define.InitConfig(288) = 2
        Define.InitConfig(289) = 10
        Define.InitConfig(290) = 5
        Define.InitConfig(291) = 1
        ' Indices 292 to 296 hold 350, 2, 380, 362 and 414. None of the values in the stretch from
        ' 286 to 342 goes above 600, the value at 311.
        Define.InitConfig(292) = 350
        Define.InitConfig(293) = 2
        Define.InitConfig(294) = 380
        Define.InitConfig(295) = 362
        Define.InitConfig(296) = 414
        Define.InitConfig(297) = 30
        Define.InitConfig(298) = 1
        Define.InitConfig(299) = 0
        Define.InitConfig(300) = 1
        Define.InitConfig(301) = 2
        Define.InitConfig(302) = 0
        Define.InitConfig(303) = 1
        Define.InitConfig(304) = 1
        Define.InitConfig(305) = 300
        Define.InitConfig(306) = 1
        Define.InitConfig(307) = 2
        Define.InitConfig(308) = 10
        Define.InitConfig(309) = 30
        Define.InitConfig(310) = 0
        Define.InitConfig(311) = 600
        Define.InitConfig(312) = 0
        Define.InitConfig(313) = 0
        Define.InitConfig(314) = 1
        Define.InitConfig(315) = 2
        Define.InitConfig(316) = 1
        Define.InitConfig(317) = 1
        Define.InitConfig(318) = 50
        Define.InitConfig(319) = 80
        Define.InitConfig(320) = 1
        Define.InitConfig(321) = 345
        Define.InitConfig(322) = 1
        Define.InitConfig(323) = 258
        Define.InitConfig(324) = 30
        Define.InitConfig(325) = 127
        Define.InitConfig(326) = 85
        Define.InitConfig(327) = 178
        Define.InitConfig(328) = 0
        Define.InitConfig(329) = 0
        Define.InitConfig(330) = 0
        Define.InitConfig(331) = 250
        Define.InitConfig(332) = 6
        Define.InitConfig(333) = 30
        Define.InitConfig(334) = 0
        Define.InitConfig(335) = 1
        Define.InitConfig(336) = 1
        Define.InitConfig(337) = 50
        Define.InitConfig(338) = 0
        Define.InitConfig(339) = 1
        Define.InitConfig(340) = 0
        Define.InitConfig(341) = 0
        Define.InitConfig(342) = 0
        ' 343 to 362 are twenty entries with the same value, 8224. The value also fills 400 to
        ' 409, 417 to 419 and 427 to 489.
        Define.InitConfig(343) = 8224
        Define.InitConfig(344) = 8224
        Define.InitConfig(345) = 8224
        Define.InitConfig(346) = 8224
        Define.InitConfig(347) = 8224
        Define.InitConfig(348) = 8224
        Define.InitConfig(349) = 8224
        Define.InitConfig(350) = 8224
        Define.InitConfig(351) = 8224
        Define.InitConfig(352) = 8224
        Define.InitConfig(353) = 8224
        Define.InitConfig(354) = 8224
        Define.InitConfig(355) = 8224
        Define.InitConfig(356) = 8224
        Define.InitConfig(357) = 8224
        Define.InitConfig(358) = 8224
        Define.InitConfig(359) = 8224
        Define.InitConfig(360) = 8224
        Define.InitConfig(361) = 8224
        Define.InitConfig(362) = 8224
        ' Indices 363 to 368 are zero, 369 to 374 hold 100, 105, 0, 300, 295 and 100, and zeros
        ' start again at 375.
        Define.InitConfig(363) = 0
        Define.InitConfig(364) = 0
        Define.InitConfig(365) = 0
        Define.InitConfig(366) = 0
        Define.InitConfig(367) = 0
        Define.InitConfig(368) = 0
        Define.InitConfig(369) = 100
        Define.InitConfig(370) = 105
        Define.InitConfig(371) = 0
        Define.InitConfig(372) = 300
        Define.InitConfig(373) = 295
        Define.InitConfig(374) = 100
        ' Indices 375 to 399 are 25 zeros in a row, the longest zero run in this table.
        Define.InitConfig(375) = 0
        Define.InitConfig(376) = 0
        Define.InitConfig(377) = 0
        Define.InitConfig(378) = 0
        Define.InitConfig(379) = 0
        Define.InitConfig(380) = 0
        Define.InitConfig(381) = 0
        Define.InitConfig(382) = 0
        Define.InitConfig(383) = 0
        Define.InitConfig(384) = 0
        Define.InitConfig(385) = 0
        Define.InitConfig(386) = 0
        Define.InitConfig(387) = 0
        Define.InitConfig(388) = 0
        Define.InitConfig(389) = 0
        Define.InitConfig(390) = 0
        Define.InitConfig(391) = 0
        Define.InitConfig(392) = 0
        Define.InitConfig(393) = 0
        Define.InitConfig(394) = 0
        Define.InitConfig(395) = 0
        Define.InitConfig(396) = 0
        Define.InitConfig(397) = 0
        Define.InitConfig(398) = 0
        Define.InitConfig(399) = 0
        Define.InitConfig(400) = 8224
        Define.InitConfig(401) = 8224
        Define.InitConfig(402) = 8224
        Define.InitConfig(403) = 8224
        Define.InitConfig(404) = 8224
        Define.InitConfig(405) = 8224
        Define.InitConfig(406) = 8224
        Define.InitConfig(407) = 8224
        Define.InitConfig(408) = 8224
        Define.InitConfig(409) = 8224
        ' 410 to 416 and 420 to 426 hold the only defaults above 32767 (up to 32863). The element
        ' type of InitConfig must therefore hold more than a Short can; as a Short array these
        ' constants would not compile. The two groups share their last four values (32804, 32805,
        ' 32863, 32811) and differ only in their first three.
        Define.InitConfig(410) = 32781
        Define.InitConfig(411) = 32782
        Define.InitConfig(412) = 32808
        Define.InitConfig(413) = 32804
        Define.InitConfig(414) = 32805
        Define.InitConfig(415) = 32863
        Define.InitConfig(416) = 32811
        ' Three entries of 8224, at 417 to 419, separate the two groups of seven large values.
        Define.InitConfig(417) = 8224
        Define.InitConfig(418) = 8224
        Define.InitConfig(419) = 8224
        ' The second group, 420 to 426, begins 32779, 32780, 32819 and then repeats the last four
        ' values of the first group. The groups sit ten indices apart, so entry i of the first
        ' pairs with entry i + 10 of the second.
        Define.InitConfig(420) = 32779
        Define.InitConfig(421) = 32780
        Define.InitConfig(422) = 32819
        Define.InitConfig(423) = 32804
        Define.InitConfig(424) = 32805
        Define.InitConfig(425) = 32863
        Define.InitConfig(426) = 32811
        ' Indices 427 to 489 are 63 entries of 8224, which run up to the last index.
        Define.InitConfig(427) = 8224
        Define.InitConfig(428) = 8224
        Define.InitConfig(429) = 8224
        Define.InitConfig(430) = 8224
        Define.InitConfig(431) = 8224
        Define.InitConfig(432) = 8224
        Define.InitConfig(433) = 8224
        Define.InitConfig(434) = 8224
        Define.InitConfig(435) = 8224
        Define.InitConfig(436) = 8224
        Define.InitConfig(437) = 8224
        Define.InitConfig(438) = 8224
        Define.InitConfig(439) = 8224
        Define.InitConfig(440) = 8224
        Define.InitConfig(441) = 8224
        Define.InitConfig(442) = 8224
        Define.InitConfig(443) = 8224
        Define.InitConfig(444) = 8224
        Define.InitConfig(445) = 8224
        Define.InitConfig(446) = 8224
        Define.InitConfig(447) = 8224
        Define.InitConfig(448) = 8224
        Define.InitConfig(449) = 8224
        Define.InitConfig(450) = 8224
        Define.InitConfig(451) = 8224
        Define.InitConfig(452) = 8224
        Define.InitConfig(453) = 8224
        Define.InitConfig(454) = 8224
        Define.InitConfig(455) = 8224
        Define.InitConfig(456) = 8224
        Define.InitConfig(457) = 8224
        Define.InitConfig(458) = 8224
        Define.InitConfig(459) = 8224
        Define.InitConfig(460) = 8224
        Define.InitConfig(461) = 8224
        Define.InitConfig(462) = 8224
        Define.InitConfig(463) = 8224
        Define.InitConfig(464) = 8224
        Define.InitConfig(465) = 8224
        Define.InitConfig(466) = 8224
        Define.InitConfig(467) = 8224
        Define.InitConfig(468) = 8224
        Define.InitConfig(469) = 8224
        Define.InitConfig(470) = 8224
        Define.InitConfig(471) = 8224
        Define.InitConfig(472) = 8224
        Define.InitConfig(473) = 8224
        Define.InitConfig(474) = 8224
        Define.InitConfig(475) = 8224
        Define.InitConfig(476) = 8224
        Define.InitConfig(477) = 8224
        Define.InitConfig(478) = 8224
        Define.InitConfig(479) = 8224
        Define.InitConfig(480) = 8224
        Define.InitConfig(481) = 8224
        Define.InitConfig(482) = 8224
        Define.InitConfig(483) = 8224
        Define.InitConfig(484) = 8224
        Define.InitConfig(485) = 8224
        Define.InitConfig(486) = 8224
        Define.InitConfig(487) = 8224
        Define.InitConfig(488) = 8224
        ' Index 489 is the upper bound set by the ReDim. A default added past it needs that bound
        ' raised first, or the assignment throws.
        Define.InitConfig(489) = 8224
    End Sub

    '同步参数默认值
    Public Sub Sync_Init()
        ' Unlike the other routines, this one does not ReDim. InitConfigSync must already hold at
        ' least 39 entries (upper bound 38) before the call, or the first out-of-range write
        ' throws. Entries above 38 keep whatever they held before.
        Define.InitConfigSync(0) = 0
        Define.InitConfigSync(1) = 0
        Define.InitConfigSync(2) = 10
        Define.InitConfigSync(3) = 20
        Define.InitConfigSync(4) = 20
        Define.InitConfigSync(5) = 20
        Define.InitConfigSync(6) = 20
        Define.InitConfigSync(7) = 20
        Define.InitConfigSync(8) = 20
        ' Indices 9 to 17 hold 0, 20, 0, 20, 0, 0, 0, 50 and 0. Index 16 holds the only 50 before
        ' the block at 20.
        Define.InitConfigSync(9) = 0
        Define.InitConfigSync(10) = 20
        Define.InitConfigSync(11) = 0
        Define.InitConfigSync(12) = 20
        Define.InitConfigSync(13) = 0
        Define.InitConfigSync(14) = 0
        Define.InitConfigSync(15) = 0
        Define.InitConfigSync(16) = 50
        Define.InitConfigSync(17) = 0
        ' Indices 36 and 37 are set out of numeric order, but each index is written only once. The
        ' order of these assignments has no effect: every index from 0 to 38 ends up set exactly
        ' once.
        Define.InitConfigSync(36) = 20
        Define.InitConfigSync(37) = 20
        ' Indices 18 and 19 get 20, the same value as 36 and 37, which are set just before them.
        Define.InitConfigSync(18) = 20
        Define.InitConfigSync(19) = 20
        ' Indices 20 to 27 alternate in four pairs: the even index gets 50 and the odd one gets
        ' 10. For example, 24 is 50 and 25 is 10.
        Define.InitConfigSync(20) = 50
        Define.InitConfigSync(21) = 10
        Define.InitConfigSync(22) = 50
        Define.InitConfigSync(23) = 10
        Define.InitConfigSync(24) = 50
        Define.InitConfigSync(25) = 10
        Define.InitConfigSync(26) = 50
        Define.InitConfigSync(27) = 10
        ' Indices 28 to 35 are eight entries of 10 in a row.
        Define.InitConfigSync(28) = 10
        Define.InitConfigSync(29) = 10
        Define.InitConfigSync(30) = 10
        Define.InitConfigSync(31) = 10
        Define.InitConfigSync(32) = 10
        Define.InitConfigSync(33) = 10
        Define.InitConfigSync(34) = 10
        Define.InitConfigSync(35) = 10
        ' Index 38 is the highest index written and the only one set to 2.
        Define.InitConfigSync(38) = 2
    End Sub

End Module
