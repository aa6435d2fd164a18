' Names the program's message keys and alarms as two numbered lists, and groups the program's
' display choice lists into one structure. Neither enum gives values after its first member, so
' each member's number is its position counted from 0. The closing 总数 member of each list equals
' the number of members before it. info_Text values are handed to APC715NFunction.Info_615, whose
' result the print code uses as message box text and title, for example with 打印完毕 and 提示. The
' types hold no state and call nothing; they only give names and shapes to numbers and string
' lists.
Partial Module ParaSet_APC715N

    ''' <summary>
    ''' Only 通讯失败 is set explicitly, and every later member is the one before plus one, so 提示 is 5,
    ''' 打印完毕 is 52 and 总数 is 89. The deeper indentation partway down does not change the numbering.
    ''' Inserting or removing a member shifts the value of every member after it, which changes
    ''' which key any stored or transmitted number refers to.
    ''' </summary>
    Public Enum info_Text
        通讯失败 = 0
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
        清除历史记录失败
        清除历史记录成功
        读取配置数据错误
        初始化配置文件不存在_请与厂家联系
        修改
        的默认配置后再重新起动
        初始化错误
        保存
        文件保存成功
        文件不存在
        缺少字库文件_请与厂家联系
        保存历史记录成功
        没有要保存的内容
        新建
        密码输入不一致
        密码错误或无权操作
        跳闸不停机
        字库不正确_请与厂家联系
        确定要取消
        读历史记录成功
        读历史记录失败
        开停机事件
        停机报警事件
        跳闸停机报警
        网络检测失败
        跳闸不停机报警
        输入显示内容
        输入站点信息
        退出
        输入传感器名称
        是否打开此应用程序
        打印完毕
        打印发生错误
        用户自定标签中存在以下新的字符_您可以通过USB连接后写入_或者您选择其它字符代替
        输入维护报警显示字符串
        输出口备注显示字符串
        请选择正确的控制器型号
        仅当端口通过USB连接时可用
        该控制器软件尚未上传_请通知厂商
        您的版本号有误_请通知厂商
        当前版本
        最新版本
        您确定要更新吗
            公共故障怠速报警
            公共散热停机报警
            当前模块与连接模块的型号不符
            故障怠速报警
            散热停机报警
            文件错误请与厂家联系
            该型号控制器的测试软件尚未上传
            网络连接超时
            输入维护标签
            通讯已连接是否读取配置
            同样的设置已经存在扩展输入口
            注意低版本下位机_42_43_44选项为保留项
            单位
            确定删除吗
            输入控制器描述
            写字库失败
            字库超限
            清空字库失败
            清空字库成功
            是否恢复字库
            是否恢复到标准字库
            恢复成功
            恢复失败
            上位机版本低请使用最新版本上位机
            字库不正确是否重写字库
            总数
    End Enum

    ''' <summary>
    ''' With no explicit values, 紧急停机报警 is 0 and each later member adds one, so 总数 comes out at 320.
    ''' Built-in alarms come first. They are followed by the twelve 开关量输入口 entries at 80 to 91, the
    ''' PLC functions, and one block per expansion module, each block starting with its 通信失败 entry.
    ''' Adding a member anywhere except directly before 总数 renumbers everything after it.
    ''' </summary>
    Public Enum AlarmEnum
        紧急停机报警
        超速报警
        欠速报警
        速度信号丢失
        发电过频
        发电欠频
        发电过压
        发电欠压
        起动失败报警
        发电过流
        电流不平衡
        接地故障
        逆功率报警
        过功率报警
        失磁故障
        ''' <summary>
        ''' ECU通信失败 is 15 and ECU报警 is 16, counting from 紧急停机报警 at 0.
        ''' </summary>
        ECU通信失败
        ECU报警
        温度高输入报警
        油压低输入报警
        MSC_ID错误
        电压总线错误
        发电相序错误
        电压总线相序错误
        温度传感器开路
        发动机温度高
        发动机温度低
        温度传感器错误
        油压传感器开路
        油压高
        油压低
        油压传感器错误
        燃油位传感器开路
        燃油位高
        燃油位低
        燃油位传感器错误
        可编程传感器1开路
        可编程传感器1高
        可编程传感器1低
        可编程传感器1错误
        可编程传感器2开路
        可编程传感器2高
        可编程传感器2低
        可编程传感器2错误
        停机失败
        充电失败
        电池过压
        电池欠压
        同步失败
        ''' <summary>
        ''' GOV达到限制值 is 48 and AVR达到限制值 is 49.
        ''' </summary>
        GOV达到限制值
        AVR达到限制值
        发电容量不足
        电压不同步
        频率不同步
        相位不同步
        市电开关报警
        发电开关报警
        市电合闸失败
        发电合闸失败
        市电分闸失败
        发电分闸失败
        市电过频
        市电欠频
        市电过压
        市电欠压
        市电频率变化
        市电矢量漂移
        频率误差大警告
        MSC模块少
        维护1时间到
        维护2时间到
        维护3时间到
        水位低报警
        爆震报警
        燃气泄漏报警
        发电逆相序
        发电缺相
        ''' <summary>
        ''' MSC1通信失败 is 76 and MSC2通信失败 is 77.
        ''' </summary>
        MSC1通信失败
        MSC2通信失败
        保留1
        开关转换失败
        开关量输入口1
        开关量输入口2
        开关量输入口3
        开关量输入口4
        开关量输入口5
        开关量输入口6
        开关量输入口7
        开关量输入口8
        开关量输入口9
        开关量输入口10
        开关量输入口11
        开关量输入口12
        ''' <summary>
        ''' PLC功能1 to PLC功能20 run without gaps from 92 to 111, so PLC功能n is 91 + n.
        ''' </summary>
        PLC功能1
        PLC功能2
        PLC功能3
        PLC功能4
        PLC功能5
        PLC功能6
        PLC功能7
        PLC功能8
        PLC功能9
        PLC功能10
        PLC功能11
        PLC功能12
        PLC功能13
        PLC功能14
        PLC功能15
        PLC功能16
        PLC功能17
        PLC功能18
        PLC功能19
        PLC功能20
        ''' <summary>
        ''' The DIN16 block starts with 通信失败 at 112, and DIN16输入n follows at 112 + n, ending with
        ''' DIN16输入16 at 128. DOUT16通信失败 comes straight after it at 129.
        ''' </summary>
        DIN16通信失败
        DIN16输入1
        DIN16输入2
        DIN16输入3
        DIN16输入4
        DIN16输入5
        DIN16输入6
        DIN16输入7
        DIN16输入8
        DIN16输入9
        DIN16输入10
        DIN16输入11
        DIN16输入12
        DIN16输入13
        DIN16输入14
        DIN16输入15
        DIN16输入16
        DOUT16通信失败
        ''' <summary>
        ''' Each AIN24 block has 34 members: 通信失败, three summary alarms, then an 开路/高/低 triple for
        ''' each sensor from 15 to 24. In AIN24_1 the triple for sensor k starts at 134 + 3 × (k −
        ''' 15), so sensor 18 开路 is 143.
        ''' </summary>
        AIN24_1通信失败
        AIN24_1缸温高
        AIN24_1排温高
        AIN24_1缸温差大
        AIN24_1传感器15开路
        AIN24_1传感器15高
        AIN24_1传感器15低
        AIN24_1传感器16开路
        AIN24_1传感器16高
        AIN24_1传感器16低
        AIN24_1传感器17开路
        AIN24_1传感器17高
        AIN24_1传感器17低
        AIN24_1传感器18开路
        AIN24_1传感器18高
        AIN24_1传感器18低
        AIN24_1传感器19开路
        AIN24_1传感器19高
        AIN24_1传感器19低
        AIN24_1传感器20开路
        AIN24_1传感器20高
        AIN24_1传感器20低
        AIN24_1传感器21开路
        AIN24_1传感器21高
        AIN24_1传感器21低
        AIN24_1传感器22开路
        AIN24_1传感器22高
        AIN24_1传感器22低
        AIN24_1传感器23开路
        AIN24_1传感器23高
        AIN24_1传感器23低
        AIN24_1传感器24开路
        AIN24_1传感器24高
        AIN24_1传感器24低
        ''' <summary>
        ''' AIN24_2 repeats that layout exactly 34 values higher, covering 164 to 197.
        ''' </summary>
        AIN24_2通信失败
        AIN24_2缸温高
        AIN24_2排温高
        AIN24_2缸温差大
        AIN24_2传感器15开路
        AIN24_2传感器15高
        AIN24_2传感器15低
        AIN24_2传感器16开路
        AIN24_2传感器16高
        AIN24_2传感器16低
        AIN24_2传感器17开路
        AIN24_2传感器17高
        AIN24_2传感器17低
        AIN24_2传感器18开路
        AIN24_2传感器18高
        AIN24_2传感器18低
        AIN24_2传感器19开路
        AIN24_2传感器19高
        AIN24_2传感器19低
        AIN24_2传感器20开路
        AIN24_2传感器20高
        AIN24_2传感器20低
        AIN24_2传感器21开路
        AIN24_2传感器21高
        AIN24_2传感器21低
        AIN24_2传感器22开路
        AIN24_2传感器22高
        AIN24_2传感器22低
        AIN24_2传感器23开路
        AIN24_2传感器23高
        AIN24_2传感器23低
        AIN24_2传感器24开路
        AIN24_2传感器24高
        AIN24_2传感器24低
        功率因数低
        波形失真度高
        发电电压不平衡
        ''' <summary>
        ''' AIN8 covers 201 to 225: 通信失败 first, then one 开路/高/低 triple per sensor. Sensor k 开路 is
        ''' therefore 199 + 3k, so sensor 3 开路 is 208.
        ''' </summary>
        AIN8通信失败
        AIN8传感器1开路
        AIN8传感器1高
        AIN8传感器1低
        AIN8传感器2开路
        AIN8传感器2高
        AIN8传感器2低
        AIN8传感器3开路
        AIN8传感器3高
        AIN8传感器3低
        AIN8传感器4开路
        AIN8传感器4高
        AIN8传感器4低
        AIN8传感器5开路
        AIN8传感器5高
        AIN8传感器5低
        AIN8传感器6开路
        AIN8传感器6高
        AIN8传感器6低
        AIN8传感器7开路
        AIN8传感器7高
        AIN8传感器7低
        AIN8传感器8开路
        AIN8传感器8高
        AIN8传感器8低
        可编程传感器3开路
        可编程传感器3高
        可编程传感器3低
        可编程传感器3错误
        燃料堵塞报警
        增压温度高报警
        燃油温度高报警
        保留32
        循环开机通信失败
        保留33
        保留34
        SGE02_4G通信失败
        保留36
        保留37
        ''' <summary>
        ''' Each AIN16M02 block has 37 members: 通信失败, then triples for sensors 1 to 10, K1 and K2.
        ''' AIN16M02_1 spans 240 to 276 and AIN16M02_2 spans 277 to 313, so the same sensor alarm in
        ''' the second block is always 37 higher.
        ''' </summary>
        AIN16M02_1通信失败
        AIN16M02_1传感器1开路
        AIN16M02_1传感器1高
        AIN16M02_1传感器1低
        AIN16M02_1传感器2开路
        AIN16M02_1传感器2高
        AIN16M02_1传感器2低
        AIN16M02_1传感器3开路
        AIN16M02_1传感器3高
        AIN16M02_1传感器3低
        AIN16M02_1传感器4开路
        AIN16M02_1传感器4高
        AIN16M02_1传感器4低
        AIN16M02_1传感器5开路
        AIN16M02_1传感器5高
        AIN16M02_1传感器5低
        AIN16M02_1传感器6开路
        AIN16M02_1传感器6高
        AIN16M02_1传感器6低
        AIN16M02_1传感器7开路
        AIN16M02_1传感器7高
        AIN16M02_1传感器7低
        AIN16M02_1传感器8开路
        AIN16M02_1传感器8高
        AIN16M02_1传感器8低
        AIN16M02_1传感器9开路
        AIN16M02_1传感器9高
        AIN16M02_1传感器9低
        AIN16M02_1传感器10开路
        AIN16M02_1传感器10高
        AIN16M02_1传感器10低
        AIN16M02_1传感器K1开路
        AIN16M02_1传感器K1高
        AIN16M02_1传感器K1低
        AIN16M02_1传感器K2开路
        AIN16M02_1传感器K2高
        AIN16M02_1传感器K2低
        AIN16M02_2通信失败
        AIN16M02_2传感器1开路
        AIN16M02_2传感器1高
        AIN16M02_2传感器1低
        AIN16M02_2传感器2开路
        AIN16M02_2传感器2高
        AIN16M02_2传感器2低
        AIN16M02_2传感器3开路
        AIN16M02_2传感器3高
        AIN16M02_2传感器3低
        AIN16M02_2传感器4开路
        AIN16M02_2传感器4高
        AIN16M02_2传感器4低
        AIN16M02_2传感器5开路
        AIN16M02_2传感器5高
        AIN16M02_2传感器5低
        AIN16M02_2传感器6开路
        AIN16M02_2传感器6高
        AIN16M02_2传感器6低
        AIN16M02_2传感器7开路
        AIN16M02_2传感器7高
        AIN16M02_2传感器7低
        AIN16M02_2传感器8开路
        AIN16M02_2传感器8高
        AIN16M02_2传感器8低
        AIN16M02_2传感器9开路
        AIN16M02_2传感器9高
        AIN16M02_2传感器9低
        AIN16M02_2传感器10开路
        AIN16M02_2传感器10高
        AIN16M02_2传感器10低
        AIN16M02_2传感器K1开路
        AIN16M02_2传感器K1高
        AIN16M02_2传感器K1低
        AIN16M02_2传感器K2开路
        AIN16M02_2传感器K2高
        AIN16M02_2传感器K2低
        ''' <summary>
        ''' BAC150CAN通信失败 is 314, and the five members after it take 315 to 319 before 总数.
        ''' </summary>
        BAC150CAN通信失败
        保留40
        保留41
        保留42
        保留43
        保留44
        总数
    End Enum

    ''' <summary>
    ''' Each field is a String array reference that stays Nothing until it is assigned. Copying the
    ''' structure copies those references, not the arrays, so two copies share the same arrays and
    ''' an element changed through one is seen through the other.
    ''' </summary>
    Public Structure _ItemList
        Dim info_Text_C() As String
        Dim EngineType() As String
        Dim ActionType() As String
        Dim TemperatureType() As String
        Dim PressureType() As String
        Dim PercentageType() As String
        Dim MPaType() As String 'Bar、Kpa
        Dim FlowType() As String
        Dim SensorAction() As String
        Dim SensorType() As String
        Dim SensorOtherType() As String
        Dim Input() As String
        Dim InputAV() As String
        Dim InputRanage() As String
        Dim Output() As String
        Dim OutputAV() As String
        Dim OutputAndAV() As String
        Dim PowerMode() As String
        Dim LanguageMode() As String
        Dim LoadMode() As String
        Dim CycleMode() As String
        Dim WeekList() As String
        Dim DayHourMin() As String

        Dim AdjustSpeedInterface() As String
        Dim EventMark() As String
        Dim GensState() As String
        Dim RemoteStartState() As String
        Dim EnableStr() As String
        Dim StartCondition() As String
        Dim DeadlineAction() As String

        Dim ClockType() As String   '0:'12小时制;1:24小时制'

        Dim UnitDisplay() As String '单位显示

        Dim AdjustSpeedTarget() As String '0:频率 1: 电压
        Dim UloadIdleRunEnable() As String '0: 禁止 1: 允许
        ''' <summary>
        ''' The three units are picked by position 0 to 2 as noted after the field, so the array
        ''' needs at least three entries for index 2 to exist.
        ''' </summary>
        Dim FlowUnit() As String  '流量单位 0:L/H 1:L/min 2:价格/升
    End Structure
End Module
