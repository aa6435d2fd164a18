' Defines the shared lookup types for the APC1700 parameter-setting module: a structure that holds
' several lists of display strings, and two enumerations whose members act as numeric indexes.
' Because the module is Partial, these types merge with the other parts of ParaSet_APC1700. Module
' members are visible without qualification, so code such as the print module can write
' info_Text.提示 directly. Nothing here runs or holds state; correctness depends only on member
' order, because each enum value is an implicit position. Importing System.Int64 lets the rest of
' the module use Int64's shared members unqualified.
Imports System.IO.Ports
Imports System.Int64

Partial Module ParaSet_APC1700

    ''' <summary>
    ''' Groups the option and label lists as one value type. Each field is an unsized String array,
    ''' so it stays Nothing until other code assigns it, and any indexing before that throws.
    ''' Because this is a Structure, assigning it copies the array references, not the arrays, so
    ''' both copies see later element changes.
    ''' </summary>
    Public Structure _ItemList
        ''' <summary>
        ''' The name suggests these entries pair with info_Text. If they are indexed by that enum,
        ''' the array needs at least info_Text.总数 elements, and the order of its entries must follow
        ''' the enum.
        ''' </summary>
        Public info_Text_C() As String
        Public EngineType() As String
        Public ActionType() As String
        Public TemperatureType() As String
        Public PressureType() As String
        Public PercentageType() As String
        Public MPaType() As String
        Public FlowType() As String
        Public SensorAction() As String
        Public SensorType() As String
        Public SensorOtherType() As String
        Public Input() As String
        Public InputAV() As String
        ''' <summary>
        ''' The field name is spelled InputRanage, and any code that refers to it must use that
        ''' spelling.
        ''' </summary>
        Public InputRanage() As String
        Public Output() As String
        Public OutputAV() As String
        Public OutputAndAV() As String
        Public PowerMode() As String
        Public LanguageMode() As String
        Public LoadMode() As String
        Public CycleMode() As String
        Public WeekList() As String
        Public DayHourMin() As String
        Public AdjustSpeedInterface() As String
        Public EventMark() As String
        Public GensState() As String
        Public RemoteStartState() As String
        Public EnableStr() As String
        Public StartCondition() As String
        Public DeadlineAction() As String
        Public ClockType() As String
        Public UnitDisplay() As String
        Public AdjustSpeedTarget() As String
        Public UloadIdleRunEnable() As String
        Public FlowUnit() As String
    End Structure

    ''' <summary>
    ''' Members take implicit values 0, 1, 2 and so on, in declaration order. The blank lines only
    ''' group members and do not skip values. Inserting or removing a member shifts every later
    ''' value, and so changes which text each value selects. The final member 总数 equals the count of
    ''' the members before it, so it can size arrays. The print module passes these values to Info
    ''' to get message box text and captions.
    ''' </summary>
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
    ''' Values are implicit and run from 0. The trailing comments restate each value but are not
    ''' enforced, so a member added or removed in the middle leaves them wrong. 总数 ends at 320 and
    ''' can size per-alarm tables; the 保留 members only hold their positions so that later values
    ''' stay put.
    ''' </summary>
    Public Enum AlarmEnum
        紧急停机报警 '00
        超速报警 '01
        欠速报警  '02
        速度信号丢失 '03
        发电过频 '04
        发电欠频 '05
        发电过压 '06
        发电欠压 '07
        起动失败报警 '08
        发电过流 '09
        电流不平衡 '10
        接地故障 '11
        逆功率报警 '12
        过功率报警 '13
        失磁故障 '14
        ''' <summary>
        ''' The two ECU members are 15 and 16. They sit between the speed and generator checks (0 to
        ''' 14) and the input and sensor checks that follow.
        ''' </summary>
        ECU通信失败  '15
        ECU报警   '16
        温度高输入报警 '17
        油压低输入报警 '18
        ''' <summary>
        ''' Every analogue sensor from 23 onward uses a block of four members in the order 开路, high,
        ''' low, 错误. For example, the fuel level sensor runs 31 to 34, and 可编程传感器2 runs 39 to 42.
        ''' </summary>
        MSC_ID错误       '19
        电压总线错误         '20
        发电相序错误         '21
        电压总线相序错误        '22
        温度传感器开路             '23
        发动机温度高              '24
        发动机温度低              '25
        温度传感器错误            '26
        油压传感器开路             '27
        油压高               '28
        油压低               '29
        油压传感器错误             '30
        燃油位传感器开路        '31
        燃油位高                    '32
        燃油位低                    '33
        燃油位传感器错误        '34
        可编程传感器1开路       '35
        可编程传感器1高            '36
        可编程传感器1低            '37
        可编程传感器1错误       '38
        可编程传感器2开路       '39
        可编程传感器2高            '40
        可编程传感器2低            '41
        可编程传感器2错误       '42
        停机失败          '43
        充电失败          '44
        电池过压          '45
        电池欠压          '46
        同步失败          '47
        ''' <summary>
        ''' GOV and AVR limit alarms are 48 and 49. They sit just before the synchronising and
        ''' breaker alarms, which run from 50 to 59.
        ''' </summary>
        GOV达到限制值 '48
        AVR达到限制值 '49
        发电容量不足   '50
        电压不同步         '51
        频率不同步         '52
        相位不同步         '53
        市电开关报警 '54
        发电开关报警 '55
        市电合闸失败 '56
        发电合闸失败 '57
        市电分闸失败 '58
        发电分闸失败 '59
        市电过频               '60
        市电欠频               '61
        市电过压               '62
        市电欠压               '63
        市电频率变化     '64
        市电矢量漂移     '65
        频率误差大警告  '66
        ''' <summary>
        ''' This is followed by three maintenance timer members, 68 to 70, each one greater than the
        ''' last.
        ''' </summary>
        MSC模块少            '67
        维护1时间到    '68
        维护2时间到    '69
        维护3时间到    '70
        水位低报警         '71
        爆震报警             '72
        燃气泄漏报警 '73
        发电逆相序         '74
        发电缺相             '75
        ''' <summary>
        ''' The two MSC communication members are 76 and 77. 保留1 at 78 keeps 开关转换失败 at 79.
        ''' </summary>
        MSC1通信失败      '76
        MSC2通信失败      '77
        保留1              '78
        开关转换失败      '79
        开关量输入口1     '80
        开关量输入口2     '81
        开关量输入口3     '82
        开关量输入口4     '83
        开关量输入口5     '84
        开关量输入口6     '85
        开关量输入口7     '86
        开关量输入口8     '87
        开关量输入口9     '88
        开关量输入口10    '89
        开关量输入口11    '90
        开关量输入口12    '91
        ''' <summary>
        ''' The twenty PLC function members follow the pattern value = 91 + n. For example, PLC功能20
        ''' is 91 + 20 = 111.
        ''' </summary>
        PLC功能1         '92
        PLC功能2         '93
        PLC功能3         '94
        PLC功能4         '95
        PLC功能5         '96
        PLC功能6         '97
        PLC功能7         '98
        PLC功能8         '99
        PLC功能9         '100
        PLC功能10        '101
        PLC功能11        '102
        PLC功能12        '103
        PLC功能13        '104
        PLC功能14        '105
        PLC功能15        '106
        PLC功能16        '107
        PLC功能17        '108
        PLC功能18        '109
        PLC功能19        '110
        PLC功能20        '111
        ''' <summary>
        ''' The DIN16 block starts with its communication member at 112. The sixteen inputs follow,
        ''' where input n is 112 + n, so input 16 is 128.
        ''' </summary>
        DIN16通信失败      '112
        DIN16输入1         '113
        DIN16输入2         '114
        DIN16输入3         '115
        DIN16输入4         '116
        DIN16输入5         '117
        DIN16输入6         '118
        DIN16输入7         '119
        DIN16输入8         '120
        DIN16输入9         '121
        DIN16输入10        '122
        DIN16输入11        '123
        DIN16输入12        '124
        DIN16输入13        '125
        DIN16输入14        '126
        DIN16输入15        '127
        DIN16输入16        '128
        DOUT16通信失败      '129
        ''' <summary>
        ''' Each AIN24 block has 34 members: a communication member, three temperature members, and
        ''' then sensors 15 to 24 with three members each (开路, 高, 低). For sensor k, 开路 is 134 + 3 ×
        ''' (k − 15). For example, sensor 24 gives 134 + 27 = 161.
        ''' </summary>
        AIN24_1通信失败     '130
        AIN24_1缸温高       '131
        AIN24_1排温高       '132
        AIN24_1缸温差大     '133
        AIN24_1传感器15开路   '134
        AIN24_1传感器15高     '135
        AIN24_1传感器15低     '136
        AIN24_1传感器16开路   '137
        AIN24_1传感器16高     '138
        AIN24_1传感器16低     '139
        AIN24_1传感器17开路   '140
        AIN24_1传感器17高     '141
        AIN24_1传感器17低     '142
        AIN24_1传感器18开路   '143
        AIN24_1传感器18高     '144
        AIN24_1传感器18低     '145
        AIN24_1传感器19开路   '146
        AIN24_1传感器19高     '147
        AIN24_1传感器19低     '148
        AIN24_1传感器20开路   '149
        AIN24_1传感器20高     '150
        AIN24_1传感器20低     '151
        AIN24_1传感器21开路   '152
        AIN24_1传感器21高     '153
        AIN24_1传感器21低     '154
        AIN24_1传感器22开路   '155
        AIN24_1传感器22高     '156
        AIN24_1传感器22低     '157
        AIN24_1传感器23开路   '158
        AIN24_1传感器23高     '159
        AIN24_1传感器23低     '160
        AIN24_1传感器24开路   '161
        AIN24_1传感器24高     '162
        AIN24_1传感器24低     '163
        ''' <summary>
        ''' This second AIN24 block repeats the first one, offset by 34. Sensor k 开路 is 168 + 3 × (k
        ''' − 15). For example, sensor 20 gives 168 + 15 = 183, which matches its comment.
        ''' </summary>
        AIN24_2通信失败          '164
        AIN24_2缸温高            '165
        AIN24_2排温高            '166
        AIN24_2缸温差大            '167
        AIN24_2传感器15开路        '168
        AIN24_2传感器15高            '169
        AIN24_2传感器15低            '170
        AIN24_2传感器16开路        '171
        AIN24_2传感器16高            '172
        AIN24_2传感器16低            '173
        AIN24_2传感器17开路        '174
        AIN24_2传感器17高            '175
        AIN24_2传感器17低            '176
        AIN24_2传感器18开路        '177
        AIN24_2传感器18高            '178
        AIN24_2传感器18低            '179
        AIN24_2传感器19开路        '180
        AIN24_2传感器19高            '181
        AIN24_2传感器19低            '182
        AIN24_2传感器20开路        '183
        AIN24_2传感器20高            '184
        AIN24_2传感器20低            '185
        AIN24_2传感器21开路        '186
        AIN24_2传感器21高            '187
        AIN24_2传感器21低            '188
        AIN24_2传感器22开路        '189
        AIN24_2传感器22高            '190
        AIN24_2传感器22低            '191
        AIN24_2传感器23开路        '192
        AIN24_2传感器23高            '193
        AIN24_2传感器23低            '194
        AIN24_2传感器24开路        '195
        AIN24_2传感器24高            '196
        AIN24_2传感器24低            '197
        功率因数低                     '198
        波形失真度高                    '199
        发电电压不平衡                '200
        ''' <summary>
        ''' The AIN8 block has one communication member and eight sensors with three members each.
        ''' Sensor n 开路 is 202 + 3 × (n − 1). For example, sensor 5 gives 202 + 12 = 214.
        ''' </summary>
        AIN8通信失败        '201
        AIN8传感器1开路     '202
        AIN8传感器1高       '203
        AIN8传感器1低       '204
        AIN8传感器2开路     '205
        AIN8传感器2高       '206
        AIN8传感器2低       '207
        AIN8传感器3开路     '208
        AIN8传感器3高       '209
        AIN8传感器3低       '210
        AIN8传感器4开路     '211
        AIN8传感器4高       '212
        AIN8传感器4低       '213
        AIN8传感器5开路     '214
        AIN8传感器5高       '215
        AIN8传感器5低       '216
        AIN8传感器6开路     '217
        AIN8传感器6高       '218
        AIN8传感器6低       '219
        AIN8传感器7开路     '220
        AIN8传感器7高       '221
        AIN8传感器7低       '222
        AIN8传感器8开路     '223
        AIN8传感器8高       '224
        AIN8传感器8低       '225
        可编程传感器3开路       '226
        可编程传感器3高            '227
        可编程传感器3低            '228
        可编程传感器3错误       '229
        燃料堵塞报警               '230
        增压温度高报警               '231
        燃油温度高报警               '232
        保留32              '233
        循环开机通信失败    '234
        保留33              '235
        保留34              '236
        ''' <summary>
        ''' This member is 237, between reserved slots. The 保留 members around it hold positions so
        ''' that AIN16M02_1 starts at 240.
        ''' </summary>
        SGE02_4G通信失败  '237
        保留36              '238
        保留37                '239
        ''' <summary>
        ''' Each AIN16M02 block has 37 members: a communication member, sensors 1 to 10, and then K1
        ''' and K2, with three members per sensor. Sensor n 开路 is 241 + 3 × (n − 1). For example,
        ''' sensor 10 gives 268, K1 gives 271, and K2 gives 274.
        ''' </summary>
        AIN16M02_1通信失败    '240
        AIN16M02_1传感器1开路    '241
        AIN16M02_1传感器1高         '242
        AIN16M02_1传感器1低         '243
        AIN16M02_1传感器2开路     '244
        AIN16M02_1传感器2高         '245
        AIN16M02_1传感器2低         '246
        AIN16M02_1传感器3开路     '247
        AIN16M02_1传感器3高         '248
        AIN16M02_1传感器3低         '249
        AIN16M02_1传感器4开路     '250
        AIN16M02_1传感器4高         '251
        AIN16M02_1传感器4低         '252
        AIN16M02_1传感器5开路     '253
        AIN16M02_1传感器5高         '254
        AIN16M02_1传感器5低         '255
        AIN16M02_1传感器6开路     '256
        AIN16M02_1传感器6高         '257
        AIN16M02_1传感器6低         '258
        AIN16M02_1传感器7开路     '259
        AIN16M02_1传感器7高         '260
        AIN16M02_1传感器7低         '261
        AIN16M02_1传感器8开路     '262
        AIN16M02_1传感器8高         '263
        AIN16M02_1传感器8低         '264
        AIN16M02_1传感器9开路     '265
        AIN16M02_1传感器9高         '266
        AIN16M02_1传感器9低         '267
        AIN16M02_1传感器10开路    '268
        AIN16M02_1传感器10高       '269
        AIN16M02_1传感器10低       '270
        AIN16M02_1传感器K1开路   '271
        AIN16M02_1传感器K1高       '272
        AIN16M02_1传感器K1低       '273
        AIN16M02_1传感器K2开路   '274
        AIN16M02_1传感器K2高       '275
        AIN16M02_1传感器K2低       '276
        ''' <summary>
        ''' The second AIN16M02 block is the first one offset by 37. Sensor n 开路 is 278 + 3 × (n −
        ''' 1). For example, K2, as the twelfth sensor, gives 278 + 33 = 311.
        ''' </summary>
        AIN16M02_2通信失败  '277
        AIN16M02_2传感器1开路     '278
        AIN16M02_2传感器1高           '279
        AIN16M02_2传感器1低           '280
        AIN16M02_2传感器2开路     '281
        AIN16M02_2传感器2高           '282
        AIN16M02_2传感器2低           '283
        AIN16M02_2传感器3开路     '284
        AIN16M02_2传感器3高           '285
        AIN16M02_2传感器3低           '286
        AIN16M02_2传感器4开路     '287
        AIN16M02_2传感器4高           '288
        AIN16M02_2传感器4低           '289
        AIN16M02_2传感器5开路     '290
        AIN16M02_2传感器5高           '291
        AIN16M02_2传感器5低           '292
        AIN16M02_2传感器6开路     '293
        AIN16M02_2传感器6高           '294
        AIN16M02_2传感器6低           '295
        AIN16M02_2传感器7开路     '296
        AIN16M02_2传感器7高           '297
        AIN16M02_2传感器7低           '298
        AIN16M02_2传感器8开路     '299
        AIN16M02_2传感器8高           '300
        AIN16M02_2传感器8低           '301
        AIN16M02_2传感器9开路     '302
        AIN16M02_2传感器9高           '303
        AIN16M02_2传感器9低           '304
        AIN16M02_2传感器10开路    '305
        AIN16M02_2传感器10高       '306
        AIN16M02_2传感器10低       '307
        AIN16M02_2传感器K1开路   '308
        AIN16M02_2传感器K1高       '309
        AIN16M02_2传感器K1低       '310
        AIN16M02_2传感器K2开路   '311
        AIN16M02_2传感器K2高       '312
        AIN16M02_2传感器K2低       '313
        ''' <summary>
        ''' BAC150CAN通信失败 is the last real alarm at 314. Reserved members 315 to 319 follow, so 总数
        ''' is 320. A new alarm that takes a reserved slot keeps 总数 and every earlier value
        ''' unchanged.
        ''' </summary>
        BAC150CAN通信失败 '314
        保留40              '315
        保留41            '316
        保留42              '317
        保留43              '318
        保留44              '319
        总数 '320
    End Enum

End Module
