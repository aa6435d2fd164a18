' Holds the display texts of the parameter screens as public string arrays on one shared module;
' it has no methods or logic of its own. Most lists come as three parallel arrays whose names end
' in _C (simplified Chinese), _TW (traditional Chinese) and _E (English). The entries of one set
' line up position by position, so a single index means the same thing in each language. Many
' entries begin with a numeric code that equals their own index, and reserved placeholders hold
' later codes at fixed positions. Because the arrays are public module fields, they are shared
' mutable state, so replacing or editing an element changes it for every reader. Several sets are
' prefixes, subsets or reorderings of another set, so an index is only valid against the table it
' was chosen from.
Partial Module ParaSet_APC1700

    ''' <summary>
    ''' Message texts for prompts, captions and results: 89 entries at indexes 0 to 88, with
    ''' info_Text_TW and info_Text_E in the same count and order. Indexes 5, 6 and 7 are short
    ''' captions rather than sentences. Some entries are fragments, not whole messages. Indexes 25
    ''' and 26 read as two halves of one sentence, and 61 and 62 stop right after a label. Several
    ''' texts repeat; for example 59 equals 70 and 55 equals 72. For that reason a message has to be
    ''' picked by index, never by searching for its text.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败!", "读取数据失败!", "写入数据失败!", "文件类型错误!", "打开文件时出错!", "提示", "警告", "错误", "读取配置完成!", "模块配置写入完成!", "通讯故障!", "已连接", "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?", _
                                     "字符不存在,请选用其它字符!", "误差太大,不能写入!", " 警 告 报 警 ", " 停 机 报 警 ", " 跳 闸 报 警 ", "关于", "同样的设置已经存在输入口", "确认将配置写入模块?非专业人员请勿操作!", "清除历史记录失败!", "清除历史记录成功", _
                                     "读取配置数据错误", "初始化配置文件不存在,请与厂家联系!", "修改", "的默认配置后再重新起动!", "初始化错误", "保存", "文件保存成功!", "文件不存在", "缺少字库文件,请与厂家联系!", "保存历史记录成功", "没有要保存的内容", _
                                     "此次操作将新建模块,你确信这样做吗?", "密码输入不一致!", "密码错误或无权操作!", "跳闸不停机!", "字库不正确,请与厂家联系!", "确定要取消?", "读历史记录成功", "读历史记录失败", _
                                     "开停机事件", "停机报警", "跳闸停机报警", "网络检测失败!", "跳闸不停机报警", "输入显示内容,如：温", "输入站点信息,如：北城区2号机组.", "你确信退出吗?", "输入传感器名称,如：温度传感器2", _
                                     "已经打开此程序!", "打印完毕!", "打印发生错误!", "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替", "输入显示内容,如：维护时间到", "输入输出备注,如：预热控制", "请选择正确的控制器型号", "仅当端口通过USB连接时可用", "该型号控制器的测试软件尚未上传,请通知厂商添加!", _
                                     "您的版本号有误，请通知厂商!", "当前版本：V", "最新版本：", "您确定要更新吗?", "故 障 怠 速", "散 热 停 机", "当前配置模块与连接的模块型号不符，请选择正确的型号！", "故障怠速报警", "散热停机报警", "文件错误,请与厂家联系", _
                                     "该型号控制器的测试软件尚未上传,请通知厂商添加!", "网络连接超时!", "输入显示内容,如：维护时间到", "通讯已连接，是否读取配置?", "同样的设置已经存在扩展输入口", "注意, 在1.5版本下位机中42,43,44选项为保留项", "单位", "确定删除吗?", _
                                     "输入控制器描述", "写字库失败", "字库超限,是否清空字库?清空字库后需要写重新配置和语言包(如果已写语言包)", "清空字库失败", "清空字库成功", "是否恢复字库?", "是否恢复到标准字库? 将清空新增加的字!清空字库后需要重新写配置和语言包(如果已写语言包)", "恢复成功", "恢复失败", "上位机版本低,请使用最新版本上位机!", "字库不正确,是否重写字库?"}
    ''' <summary>
    ''' Positions must track info_Text_C one for one. Inserting a message in one array but not the
    ''' other two shifts every later index and pairs the wrong texts. In the Chinese arrays, entries
    ''' 15 to 17 are padded with spaces on both sides, and 64 and 65 put a space between each
    ''' character. These are therefore not bare words, and trimming them changes their length.
    ''' </summary>
    Public info_Text_TW() As String = {"通訊失敗!", "讀取數據失敗!", "寫入數據失敗!", "文件類型錯誤!", "打開文件時出錯!", "提示", "警告", "錯誤", "讀取配置完成!", "模塊配置寫入完成!", "通訊故障!", "已連接", "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?", _
                                     "字符不存在,請選用其它字符!", "誤差太大,不能寫入!", " 警 告 報 警 ", " 停 機 報 警 ", " 跳 閘 報 警 ", "關于", "同樣的設置已經存在輸入口", "確認將配置寫入模塊?非專業人員請勿操作!", "清除歷史記錄失敗!", "清除歷史記錄成功", _
                                     "讀取配置數據錯誤", "初始化配置文件不存在,請與廠家聯繫!", "修改", "的默認配置後再重新起動!", "初始化錯誤", "保存", "文件保存成功!", "文件不存在", "缺少字庫文件,請與廠家聯繫!", "保存歷史記錄成功", "沒有要保存的內容", _
                                     "此次操作將新建模塊,你確信這樣做嗎?", "密碼輸入不一致!", "密碼錯誤或無權操作!", "跳閘不停機!", "字庫不正確,請與廠家聯繫!", "確定要取消?", "讀歷史記錄成功", "讀歷史記錄失敗", _
                                     "開停機事件", "停機報警", "跳閘停機報警", "網絡檢測失敗!", "跳閘不停機報警", "輸入顯示內容,如：溫", "輸入站點信息,如：北城區2號機組.", "你確信退出嗎?", "輸入傳感器名稱,如：溫度傳感器2", _
                                     "已經打開此程序!", "打印完畢!", "打印發生錯誤!", "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替", "輸入顯示內容,如：維護時間到", "輸入輸出備注,如：預熱控制", "請選擇正確的控制器型號", "僅當端口通過USB連接時可用", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", _
                                     "您的版本號有誤，請通知廠商!", "當前版本：V", "最新版本：", "您確定要更新嗎?", "故 障 怠 速", "散 熱 停 機", "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！", "故障怠速報警", "散熱停機報警", "文件錯誤,請與廠家聯繫", _
                                     "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "網絡連接超時!", "輸入顯示內容,如：維護時間到", "通訊已連接，是否讀取配置?", "同樣的設置已經存在擴展輸入口", "注意, 在1.5版本下位機中42,43,44選項為保留項", "單位", "確定刪除嗎?", _
                                     "輸入控制器描述", "寫字庫失敗", "字庫超限,是否清空字庫?清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "清空字庫失敗", "清空字庫成功", "是否恢復字庫?", "是否恢復到標準字庫? 將清空新增加的字!清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "恢復成功", "恢復失敗", "上位機版本低,請使用最新版本上位機!", "字庫不正確,是否重寫字庫?"}

    ''' <summary>
    ''' English counterparts of the same 89 messages. Some English texts are worded more briefly
    ''' than the Chinese at the same index, and only the index ties the two together. Entries 19 and
    ''' 74 end with a colon, so they read as lead-ins to text that follows. Entry 46 carries a
    ''' trailing space. Entry 75 names items 42, 43 and 44, and Input_C also labels its entries 42
    ''' to 44 as reserved.
    ''' </summary>
    Public info_Text_E() As String = {"Communication fail!", "Read data fail!", "Download data fail!", "Document type error!", "Open error!", "Info", "Warn", "Error", "Reads completely!", "Writes completely!", "COM Err!", "COM OK", _
                                     "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?", _
                                     "Character does NOT exist, please choose other characters!", "The data is out of range!", " WARNING ", " SHUTDOWN ", " TRIP ", "About", "The options already exist input:", _
                                     "Are you sure to write the config in the module? Only professional personnel!", _
                                     "Clear eventlog failed!", "Clear eventlog completely!", "Read config data fail!", "The config docunment does not exist,please contact the manufacturer!", "After modify", "Default config restart!", "Initialize error!", "Save", "Save completely!", _
                                     "The document does not exist!", _
                                     "The word stock document does not exist,please contact the manufacturer!", "Save eventlog completely", "Nothing to save", "This operation will create new file. Are you sure to do like this?", "The two passwords you entered did not match!", _
                                     "Incorrect password or you do not have permission to operate!", _
                                     "Trip!", "The word stock document is incorrect,please contact the manufacturer!", "Are you sure to cancel?", "Read eventlog completely.", "Read eventlog Fail!", "Start or Stop", "Shutdown", "Trip and Stop", _
                                     "Network is failed!", _
                                     "Trip ", "Enter remarks(e.g.High Temperature Warn).", "Enter description (e.g. North Urban Area; Genset 2.", "Are you sure to exit?", "Enter the sensor name(e.g. Temperature Sensor 2).", "This application has been opened!", "Print completely!", "Print fail!", _
                                     "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.", _
                                     "Enter display strings. (e.g. Maintenance Due).", "Enter output remarks.(e.g. Preheat Control)", "Please select the suitable model", _
                                     "This port is available only when connect via the USB!", _
                                     "The module's test software has not been upload yet.Please inform the manufacturer to add!", "Wrong version! Please inform the manufacturer!", "Current Version:V", "Latest Version:", "Are you sure to update?", "Fault Idle", "Trip and Stop", "Wrong module type! Please select the right one!", "Fault Idle", "Trip and Stop", "File error,please contact the manufacturer", "The module's test software has not been upload yet.", "Network Timeout", "Enter remarks(e.g.Maintenance Due).", "Communication has been connected.Read the configuration or not?", "The options already exist expansion input:", "Attention! Item 42,43,44 in Version 1.5 are reserved.", "Unit", "Confirmed to delete?", "Input display string", _
                                     "Write fonts failed", "Font library is out of limit,whether to empty?After clearing,you need to write the config and language package again(if has been written)", "Clear Font library failed", "Clear Font library OK", "Restore the character database or not?", "Restore the standard character database or not? New character will be clear!After clearing,you need to write the config and language package again(if has been written)", "Restore OK", "Restore failed", "iGMP6 version is low,please use the latest version!", "Font library is incorrect,whether to rewrite?"}

    ''' <summary>
    ''' Controller operating modes: 0 stop, 1 manual and 2 auto, in the same order in all three
    ''' languages. AdjustSpeedMode puts auto at 0 instead, so an index from this table cannot be
    ''' carried over to that one.
    ''' </summary>
    Public SDModule_C() As String = {"停机模式", "手动模式", "自动模式"}
    Public SDModule_TW() As String = {"停機模式", "手動模式", "自動模式"}
    Public SDModule_E() As String = {"Stop Mode", "Manual Mode", "Auto Mode"}

    ''' <summary>
    ''' Two language choices: index 0 is simplified Chinese and index 1 is English. The array suffix
    ''' only picks which language the names are written in, so Language_E(0) still names simplified
    ''' Chinese and Language_C(1) names English.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "英文"}
    Public Language_TW() As String = {"簡體中文", "英文"}
    Public Language_E() As String = {"Simplified Chinese", "English"}

    ''' <summary>
    ''' Serial baud rates as display text, with indexes 0 to 2 for 9600, 19200 and 38400 bps. Only a
    ''' _C array is declared, and its texts are numbers with units that read the same in any
    ''' language.
    ''' </summary>
    Public Bit_C() As String = {"9600bps", "19200bps", "38400bps"}

    ''' <summary>
    ''' CAN bus rates, with index 0 to 2 for 150, 250 and 500 kbps. Like Bit_C, it is declared once,
    ''' without language variants.
    ''' </summary>
    Public CANBit_C() As String = {"150kbps", "250kbps", "500kbps"}

    ''' <summary>
    ''' Parity choices: 0 none, 1 odd and 2 even. JYBit holds the same three meanings in the same
    ''' order.
    ''' </summary>
    Public JY_C() As String = {"无校验", "奇校验", "偶校验"}
    Public JY_TW() As String = {"無校驗", "奇校驗", "偶校驗"}
    Public JY_E() As String = {"None Parity", "Odd Parity", "Even Parity"}

    ''' <summary>
    ''' Stop-bit counts. The three arrays are identical, so index 0 is one stop bit and index 1 is
    ''' two in every language.
    ''' </summary>
    Public StopBit_C() As String = {"1", "2"}
    Public StopBit_TW() As String = {"1", "2"}
    Public StopBit_E() As String = {"1", "2"}

    ''' <summary>
    ''' Thirteen measured values for a home display choice, at indexes 0 to 12. Each text starts
    ''' with its own two-digit index, so "07" sits at index 7. Positions 7 to 11 are the five
    ''' programmable sensors, 5 is pump head and 12 is flow. A new entry added at the end should
    ''' carry prefix 13 so the prefix keeps matching the index.
    ''' </summary>
    Public HomeSelect_C() As String = {"00 转速", "01 发动机温度", "02 发动机油压", "03 燃油位", "04 出水压力", "05 扬程", "06 电池电压", "07 可编程传感器1", "08 可编程传感器2", "09 可编程传感器3", "10 可编程传感器4", "11 可编程传感器5", "12 流量"}
    Public HomeSelect_TW() As String = {"00 轉速", "01 發動機溫度", "02 發動機油壓", "03 燃油位", "04 出水壓力", "05 揚程", "06 電池電壓", "07 可編程傳感器1", "08 可編程傳感器2", "09 可編程傳感器3", "10 可編程傳感器4", "11 可編程傳感器5", "12 流量"}
    ''' <summary>
    ''' English names at the same thirteen positions, using the same two-digit prefixes as the
    ''' Chinese arrays.
    ''' </summary>
    Public HomeSelect_E() As String = {"00 Speed", "01 Engine Temp", "02 Engine OP", "03 Fuel Level", "04 Outlet Pressure", "05 Pump Head", "06 Battery Voltage", "07 Aux.Sensor 1", "08 Aux.Sensor 2", "09 Aux.Sensor 3", "10 Aux.Sensor 4", "11 Aux.Sensor 5", "12 Flow"}

    ''' <summary>
    ''' Same three parity meanings, in the same order, as the JY arrays: 0 none, 1 odd, 2 even. They
    ''' are separate array instances, so editing one set leaves the other unchanged.
    ''' </summary>
    Public JYBit_C() As String = {"无校验", "奇校验", "偶校验"}
    Public JYBit_TW() As String = {"无校验", "奇校验", "偶校验"}
    Public JYBit_E() As String = {"None Parity", "Odd Parity", "Even Parity"}

    ''' <summary>
    ''' Unit display option: 0 shows every unit and 1 shows only common units.
    ''' </summary>
    Public Unit_C() As String = {"全部显示", "只显示常用单位"}
    Public Unit_TW() As String = {"全部顯示", "只顯示常用單位"}
    Public Unit_E() As String = {"Display All", "Display Common Unit"}

    ''' <summary>
    ''' Module placement: 0 local module and 1 remote module.
    ''' </summary>
    Public ModuleType_C() As String = {"本地模块", "远程模块"}
    Public ModuleType_TW() As String = {"本地模塊", "遠程模塊"}
    Public ModuleType_E() As String = {"Local Module", "Remote Module"}

    ''' <summary>
    ''' Two-way fault action: 0 warning and 1 shutdown. Action, Action1, MaintainActionType and
    ''' DeadlineAction hold the same words in other orders or with an extra "none". An index chosen
    ''' from this pair is therefore only valid against this pair.
    ''' </summary>
    Public ActionType_C() As String = {"警告", "报警停机"}
    Public ActionType_TW() As String = {"警告", "報警停機"}
    Public ActionType_E() As String = {"Warning", "Shutdown"}

    ''' <summary>
    ''' Speed signal source: 0 a speed sensor and 1 W/L. The leading digit of each text equals its
    ''' index.
    ''' </summary>
    Public SpeedSignal_C() As String = {"0 转速传感器", "1 W/L"}
    Public SpeedSignal_TW() As String = {"0 轉速傳感器", "1 W/L"}
    Public SpeedSignal_E() As String = {"0 Speed Sensor", "1 W/L"}

    ''' <summary>
    ''' Six sensor choices: 0 is not used and 1 to 5 are the programmable sensors, so the index
    ''' equals the sensor number. CorrelateSensorSet2 drops the not-used slot, which moves each
    ''' sensor down by one position there.
    ''' </summary>
    Public SensorSet_C() As String = {"0 未使用", "1 可编程传感器1", "2 可编程传感器2", "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5"}
    Public SensorSet_TW() As String = {"0 未使用", "1 可編程傳感器1", "2 可編程傳感器2", "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5"}
    ''' <summary>
    ''' English texts for the same six positions; "Aux.Sensor n" at index n matches programmable
    ''' sensor n in the Chinese arrays.
    ''' </summary>
    Public SensorSet_E() As String = {"0 Not Used", "1 Aux.Sensor 1", "2 Aux.Sensor 2", "3 Aux.Sensor 3", "4 Aux.Sensor 4", "5 Aux.Sensor 5"}

    ''' <summary>
    ''' Same content as SensorSet in all three languages. Each initializer creates its own array, so
    ''' changing an element of one set does not change the other.
    ''' </summary>
    Public SensorSetN_C() As String = {"0 未使用", "1 可编程传感器1", "2 可编程传感器2", "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5"}
    Public SensorSetN_TW() As String = {"0 未使用", "1 可編程傳感器1", "2 可編程傳感器2", "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5"}
    Public SensorSetN_E() As String = {"0 Not Used", "1 Aux.Sensor 1", "2 Aux.Sensor 2", "3 Aux.Sensor 3", "4 Aux.Sensor 4", "5 Aux.Sensor 5"}

    ''' <summary>
    ''' Eleven maintenance item names. Index 0 is a user-defined name and 1 to 4 are engine filter
    ''' and lubricant items. From 5 to 10 the number in the text equals the index, so index 7 reads
    ''' as maintenance 7. ShutDown, Warn and Indicate list items 1 to 10 of this table in the same
    ''' order.
    ''' </summary>
    Public Maintain_name_C() As String = {"自定义名称", "发动机机滤", "发动机油滤", "发动机润滑油", "发动机空滤", "维护5", "维护6", "维护7", "维护8", "维护9", "维护10"}
    Public Maintain_name_TW() As String = {"自定義名稱", "發動機機濾", "發動機油濾", "發動機潤滑油", "發動機空濾", "維護5", "維護6", "維護7", "維護8", "維護9", "維護10"}
    Public Maintain_name_E() As String = {"Custom name", "Engine OilFilte", "EngineFuelFilter", "EngineLubricant", "Engine AirFilter", "Maintenance 5", "Maintenance 6", "Maintenance 7", "Maintenance 8", "Maintenance 9", "Maintenance 10"}

    ''' <summary>
    ''' Input type choices: 0 not used, 1 temperature, 2 pressure, 3 level and 4 digital input. The
    ''' digital input sits at 4 here because this list has no flow entry.
    ''' </summary>
    Public SensorTypeInput_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "开关量输入口"}
    Public SensorTypeInput_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "開關量輸入口"}
    ''' <summary>
    ''' The English entries at 1 and 2 carry trailing spaces, so their lengths differ from the bare
    ''' words and a direct equality test against "Temperature Sensor" fails.
    ''' </summary>
    Public SensorTypeInput_E() As String = {"Not Used", "Temperature Sensor   ", "Pressure Sensor  ", "Level Sensor", "Digital Input"}

    ''' <summary>
    ''' Sixteen temperature curve codes, 00 to 15, each prefixed by its index. This resistance-only
    ''' variant names the custom resistance curve at 01 and marks 02 and 03 reserved. The
    ''' placeholders stay in place, so fixed curves such as 04 and 11 keep the same index as in the
    ''' RIU and RI tables.
    ''' </summary>
    Public TemperatureCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res. Curve", "02 Reserved", "03 Reserved", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Full temperature curve table, with custom resistance at 01, 4-20 mA at 02 and voltage at 03
    ''' all named. The Res and RI variants differ from it only at indexes 1 to 3, so switching
    ''' between the three tables never moves codes 04 to 15.
    ''' </summary>
    Public TemperatureCureTypeRIU_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRIU_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res. Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Current-only temperature variant that names only the custom 4-20 mA curve at 02, with 01 and
    ''' 03 reserved. For example, index 2 shows the 4-20 mA text here and in RIU, but a reserved
    ''' label in the Res table.
    ''' </summary>
    Public TemperatureCureTypeRI_C() As String = {"00 不使用", "01 保留", "02 自定义4-20mA曲线", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRI_TW() As String = {"00 不使用", "01 保留", "02 自定義4-20mA曲綫", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRI_E() As String = {"00 Not Used", "01 Reserved", "02 Custom 4-20mA Curve", "03 Reserved", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Pressure curve codes 00 to 15, with the same custom entries at 01 to 03 as the temperature
    ''' RIU table. Named curves occupy 04 to 10 and 11 to 15 are reserved, whereas the temperature
    ''' tables name 11 and 12. A stored code of 11 therefore has a label in a temperature table but
    ''' only a reserved one here.
    ''' </summary>
    Public PressureCureTypeRIU_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRIU_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res. Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only pressure variant: 02 and 03 are reserved, and every entry from 04 on is
    ''' identical to PressureCureTypeRIU.
    ''' </summary>
    Public PressureCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res. Curve", "02 Reserved", "03 Reserved", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Current-only pressure variant: 02 names the custom 4-20 mA curve, and 01 and 03 are
    ''' reserved.
    ''' </summary>
    Public PressureCureTypeRI_C() As String = {"00 不使用", "01 保留", "02 自定义4-20mA曲线", "03 保留", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRI_TW() As String = {"00 不使用", "01 保留", "02 自定義4-20mA曲綫", "03 保留", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRI_E() As String = {"00 Not Used", "01 Reserved", "02 Custom 4-20mA Curve", "03 Reserved", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", "08 SGX", "09 SGD", "10 SGH", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Level curve codes 00 to 15. After the custom curves at 01 to 03, codes 04 and 05 name fixed
    ''' curves and 06 to 10 describe resistance spans in ohms; 11 to 15 are reserved.
    ''' </summary>
    Public LevelCureTypeRIU_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRIU_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res. Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only level variant with 02 and 03 reserved; indexes 4 to 15 match
    ''' LevelCureTypeRIU.
    ''' </summary>
    Public LevelCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res. Curve", "02 Reserved", "03 Reserved", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Current-only level variant that keeps 02 as the custom 4-20 mA curve and reserves 01 and 03.
    ''' </summary>
    Public LevelCureTypeRI_C() As String = {"00 不使用", "01 保留", "02 自定义4-20mA曲线", "03 保留", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRI_TW() As String = {"00 不使用", "01 保留", "02 自定義4-20mA曲綫", "03 保留", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRI_E() As String = {"00 Not Used", "01 Reserved", "02 Custom 4-20mA Curve", "03 Reserved", "04 SGD", "05 SGH", "06 4Ω-126Ω", "07 0Ω-130Ω", "08 0Ω-190Ω", "09 10Ω-180Ω", "10 10Ω-120Ω", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Five programmable sensors with no not-used entry, so index 0 is sensor 1 and index 4 is
    ''' sensor 5. A sensor has index n - 1 here but n in SensorSet; for example, sensor 3 is index 2
    ''' here and index 3 there.
    ''' </summary>
    Public CorrelateSensorSet2_C() As String = {"0 可编程传感器1", "1 可编程传感器2", "2 可编程传感器3", "3 可编程传感器4", "4 可编程传感器5"}
    Public CorrelateSensorSet2_TW() As String = {"0 可編程傳感器1", "1 可編程傳感器2", "2 可編程傳感器3", "3 可編程傳感器4", "4 可編程傳感器5"}
    Public CorrelateSensorSet2_E() As String = {"0 Aux.Sensor 1", "1 Aux.Sensor 2", "2 Aux.Sensor 3", "3 Aux.Sensor 4", "4 Aux.Sensor 5"}


    ''' <summary>
    ''' Forty engine types, 00 to 39, each prefixed by its index. 00 is a non-electronic engine and
    ''' 01 a general electronic one. Named entries sit at fixed codes with reserved placeholders
    ''' between them, at 02, 04 to 06, 14, 17, 20 to 25, 28, 29 and 32. Removing a placeholder would
    ''' shift every later code away from its index.
    ''' </summary>
    Public EngineType_C() As String = {"00 非电喷机组", "01 通用电喷机组", "02 保留", "03 CUMMINS-CM850", "04 保留", "05 保留", "06 保留", "07 CUMMINS-CM570", "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 PERKINS-V", "11 PERKINS-1100", "12 KUBOTA", "13 YUCHAI-TIER4", "14 保留", "15 VOLVO-EMS2", "16 VOLVO-EMS2b", "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 保留", "21 保留", "22 保留", "23 保留", "24 保留", "25 保留", "26 MTU-ADEC", "27 MTU-ADEC-SAM", "28 保留", "29 保留", "30 NEW WIND", "31 CUMMINS-TIER4", "32 保留", "33 YANMAR", "34 GTSC1", "35 GTSC1-PLUS", "36 YUCHAI", "37 DEUTZ", "38 CUMMINS-CM2880", "39 NISSAN"}
    Public EngineType_TW() As String = {"00 非電噴機組", "01 通用電噴機組", "02 保留", "03 CUMMINS-CM850", "04 保留", "05 保留", "06 保留", "07 CUMMINS-CM570", "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 PERKINS-V", "11 PERKINS-1100", "12 KUBOTA", "13 YUCHAI-TIER4", "14 保留", "15 VOLVO-EMS2", "16 VOLVO-EMS2b", "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 保留", "21 保留", "22 保留", "23 保留", "24 保留", "25 保留", "26 MTU-ADEC", "27 MTU-ADEC-SAM", "28 保留", "29 保留", "30 NEW WIND", "31 CUMMINS-TIER4", "32 保留", "33 YANMAR", "34 GTSC1", "35 GTSC1-PLUS", "36 YUCHAI", "37 DEUTZ", "38 CUMMINS-CM2880", "39 NISSAN"}
    ''' <summary>
    ''' English list in the same forty positions. Only 00, 01 and the reserved entries are
    ''' translated, and the other entries read the same as in the Chinese arrays.
    ''' </summary>
    Public EngineType_E() As String = {"00 Non-ECU", "01 General ECU", "02 Reserved", "03 CUMMINS-CM850", "04 Reserved", "05 Reserved", "06 Reserved", "07 CUMMINS-CM570", "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 PERKINS-V", "11 PERKINS-1100", "12 KUBOTA", "13 YUCHAI-TIER4", "14 Reserved", "15 VOLVO-EMS2", "16 VOLVO-EMS2b", "17 Reserved", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 Reserved", "21 Reserved", "22 Reserved", "23 Reserved", "24 Reserved", "25 Reserved", "26 MTU-ADEC", "27 MTU-ADEC-SAM", "28 Reserved", "29 Reserved", "30 NEW WIND", "31 CUMMINS-TIER4", "32 Reserved", "33 YANMAR", "34 GTSC1", "35 GTSC1-PLUS", "36 YUCHAI", "37 DEUTZ", "38 CUMMINS-CM2880", "39 NISSAN"}

    ''' <summary>
    ''' Suction pump types 0 to 3. The first three match the Pump arrays in meaning and order, while
    ''' index 3 appears only here. The code is followed by a space here but by a colon in Pump.
    ''' </summary>
    Public SelfprimingPumpType_C() As String = {"0 未使用", "1 柴驱吸水泵", "2 电控吸水泵", "3 无离合器电控吸水泵"}
    Public SelfprimingPumpType_TW() As String = {"0 未使用", "1 柴驅吸水泵", "2 電控吸水泵", "3 無離合器電控吸水泵"}
    Public SelfprimingPumpType_E() As String = {"0 Not Used", "1 D-driven Suction Pump", "2 E-driven Suction Pump", "3 No Clutch E-Pump"}

    ''' <summary>
    ''' Three-way enable: 0 disabled, 1 enabled, and 2 enabled only while the speed is adjusted
    ''' automatically.
    ''' </summary>
    Public UloadIdleRunEnable_C() As String = {"不使能", "使能", "仅自动调速时使能"}
    Public UloadIdleRunEnable_TW() As String = {"不使能", "使能", "僅自動調速時使能"}
    Public UloadIdleRunEnable_E() As String = {"Disable", "Enable", "Enable Only Auto Adjust Speed"}

    ''' <summary>
    ''' Three actions with none last: 0 warn, 1 shutdown, 2 none. SensorAction is identical, but
    ''' Action1 swaps the first two, and MaintainActionType and DeadlineAction put none first. Index
    ''' 0 therefore means warn here, shutdown in Action1 and none in DeadlineAction.
    ''' </summary>
    Public Action_C() As String = {"警告", "报警停机", "无动作"}
    Public Action_TW() As String = {"警告", "報警停機", "無動作"}
    Public Action_E() As String = {"Warn", "Shutdown", "None"}

    ''' <summary>
    ''' Four input actions: 0 warn and 1 shutdown match ActionType and InputAT, and 2 and 3 add two
    ''' further stop modes. The English labels for those two are Trip Shutdown and Fault Idle.
    ''' </summary>
    Public ActionIN_C() As String = {"警告", "报警停机", "散热停机", "故障怠速"}
    Public ActionIN_TW() As String = {"警告", "報警停機", "散熱停機", "故障怠速"}
    Public ActionIN_E() As String = {"Warn", "Shutdown", "Trip Shutdown", "Fault Idle"}

    ''' <summary>
    ''' Fifty-four input function codes, 00 to 53, each text starting with its index and a colon. 00
    ''' is a user-defined input. Many codes are reserved placeholders that hold later functions at
    ''' fixed positions, for example 38 remote start and 39 remote stop. Renaming a reserved slot
    ''' keeps every other index unchanged, whereas inserting or removing an entry shifts all later
    ''' codes.
    ''' </summary>
    Public Input_C() As String = {"00:用户自定义", "01:保留", "02:报警静音", "03:报警复位", "04:保留", "05:灯测试", "06:面板按键禁止", "07:起动成功输入", "08:保留", "09:自动停机禁止", "10:自动开机禁止", "11:保留", "12:保留", "13:保留", "14:保留", "15:保留", "16:保留", "17:保留", _
                                  "18:保留", "19:保留", "20:保留", "21:报警停机禁止", "22:仪表模式", "23:保留", "24:复位维护时间", "25:保留", "26:温度高停机输入", "27:油压低停机输入", "28:保留", "29:冷却液位低停机输入", "30:水位高开机", "31:水位低停机", "32:手动开机输入", "33:保留", "34:模拟停机按键", "35:模拟自动按键", _
                                  "36:模拟手动按键", "37:模拟起动按键", "38:远程开机", "39:远程停机", "40:升速输入", "41:降速输入", "42:保留", "43:保留", "44:保留", "45:保留", "46:保留", "47:保留", "48:保留", "49:保留", "50:保留", "51:保留", "52:保留", "53:手动预热"}
    ''' <summary>
    ''' Traditional Chinese functions in the same 54 positions; each prefix must stay equal to its
    ''' index and to the prefix at that index in Input_C and Input_E.
    ''' </summary>
    Public Input_TW() As String = {"00:用戶自定義", "01:保留", "02:報警靜音", "03:報警複位", "04:保留", "05:燈測試", "06:面板按鍵禁止", "07:起動成功輸入", "08:保留", "09:自動停機禁止", "10:自動開機禁止", "11:保留", "12:保留", "13:保留", "14:保留", "15:保留", "16:保留", "17:保留", _
                                   "18:保留", "19:保留", "20:保留", "21:報警停機禁止", "22:儀錶模式", "23:保留", "24:複位維護時間", "25:保留", "26:溫度高停機輸入", "27:油壓低停機輸入", "28:保留", "29:冷卻液位低停機輸入", "30:水位高開機", "31:水位低停機", "32:手動開機輸入", "33:保留", "34:模擬停機按鍵", "35:模擬自動按鍵", _
                                   "36:模擬手動按鍵", "37:模擬起動按鍵", "38:遠程開機", "39:遠程停機", "40:升速輸入", "41:降速輸入", "42:保留", "43:保留", "44:保留", "45:保留", "46:保留", "47:保留", "48:保留", "49:保留", "50:保留", "51:保留", "52:保留", "53:手動預熱"}
    ''' <summary>
    ''' English functions in the same 54 positions. Entries 4 and 24 carry a trailing space, so
    ''' comparing them against the bare text fails.
    ''' </summary>
    Public Input_E() As String = {"00:User Configured", "01:Reserved", "02:Alarm Mute", "03:Alarm Reset", "04:Reserved ", "05:Lamp Test", "06:Panel Lock", "07:Crank Success Input", "08:Reserved", "09:Auto Stop Inhibit", "10:Auto Start Inhibit", "11:Reserved", "12:Reserved", "13:Reserved", "14:Reserved", "15:Reserved", "16:Reserved", "17:Reserved", _
                                   "18:Reserved", "19:Reserved", "20:Reserved", "21:Alarm Stop Inhibit", "22:Instrument Mode", "23:Reserved", "24:Reset Maintenance ", "25:Reserved", "26:High Temp Shutdown", "27:Low OP Shutdown", "28:Reserved", "29:LowCool.Level Shut", "30:High Level Start", "31:Low Level Stop", "32:Manual Start Input", "33:Reserved", "34:Simulate Stop key", "35:Simulate Auto key", _
                                   "36:Simulate Manu key", "37:Simulate Start key", "38:RemoteStart", "39:Remote Stop", "40:Up Speed Input", "41:Down Speed Input", "42:Reserved", "43:Reserved", "44:Reserved", "45:Reserved", "46:Reserved", "47:Reserved", "48:Reserved", "49:Reserved", "50:Reserved", "51:Reserved", "52:Reserved", "53:Hand Preheat"}

    ''' <summary>
    ''' Input polarity: 0 is active when the contact closes and 1 is active when it opens.
    ''' </summary>
    Public InputAV_C() As String = {"闭合有效", "断开有效"}
    Public InputAV_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAV_E() As String = {"Close to Activate", "Open to Activate"}

    ''' <summary>
    ''' Input alarm type with the same two entries, warn then shutdown, as ActionType.
    ''' </summary>
    Public InputAT_C() As String = {"警告", "报警停机"}
    Public InputAT_TW() As String = {"警告", "報警停機"}
    Public InputAT_E() As String = {"Warn", "Shutdown"}

    ''' <summary>
    ''' When an input is monitored: 0 after the safety delay, 1 from start, 2 always and 3 never.
    ''' SensorRanage holds only the first three, so index 3 exists in this table alone.
    ''' </summary>
    Public InputRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效", "无效"}
    Public InputRanage_TW() As String = {"安全延時後有效", "起動開始有效", "一直有效", "無效"}
    Public InputRanage_E() As String = {"From Safety On", "From Start", "Always", "Never"}

    ''' <summary>
    ''' Three-entry form of InputRanage without never. Index 3 carried over from the input table has
    ''' no element here and would raise IndexOutOfRangeException.
    ''' </summary>
    Public SensorRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效"}
    Public SensorRanage_TW() As String = {"安全延時後有效", "起動開始有效", "一直有效"}
    Public SensorRanage_E() As String = {"From Safety On", "From Start", "Always"}

    ''' <summary>
    ''' Output contact type: 0 normally open and 1 normally closed.
    ''' </summary>
    Public OutputAV_C() As String = {"常开输出", "常闭输出"}
    Public OutputAV_TW() As String = {"常開輸出", "常閉輸出"}
    Public OutputAV_E() As String = {"Output(N/O)", "Output(N/C)"}

    ''' <summary>
    ''' Output closing rule: 0 closes when the condition is inactive and 1 when it is active. The
    ''' English texts shorten these to Deactivated and Active.
    ''' </summary>
    Public OutputAndAV_C() As String = {"无效时闭合", "有效时闭合"}
    Public OutputAndAV_TW() As String = {"無效時閉合", "有效時閉合"}
    Public OutputAndAV_E() As String = {"Deactivated", "Active"}

    ''' <summary>
    ''' One hundred and twenty output functions with three-digit codes 000 to 119 equal to their
    ''' indexes. 001 to 006 are custom period outputs, 007 to 012 custom combined outputs, and 059
    ''' to 063 follow inputs 1 to 5, so input n is at 58 + n. Sensor alarms start at 093 in blocks
    ''' of four per sensor: high warn, low warn, high shut, low shut. For example, sensor 3 high
    ''' shutdown is 93 + 4 × 2 + 2 = 103.
    ''' </summary>
    Public Output_C() As String = {"000 未使用", "001 自定义时间段输出1", "002 自定义时间段输出2", "003 自定义时间段输出3", "004 自定义时间段输出4", "005 自定义时间段输出5", "006 自定义时间段输出6", "007 自定义组合输出1", "008 自定义组合输出2", "009 自定义组合输出3", "010 自定义组合输出4", _
                                   "011 自定义组合输出5", "012 自定义组合输出6", "013 保留", "014 保留", "015 风门控制", "016 音响报警", "017 百叶窗控制", "018 燃油泵控制", "019 加热器控制", "020 冷却器控制", "021 预润滑输出", "022 保留", "023 机油预润滑输出", "024 远程控制", "025 保留", "026 保留", "027 保留", _
                                   "028 起动继电器输出", "029 燃油继电器输出", "030 怠速控制", "031 升速输出", "032 降速输出", "033 得电停机控制", "034 运行钥匙开关控制", "035 保留", "036 保留", "037 保留", "038 起动成功输出", "039 正常运行输出", "040 保留", "041 保留", "042 公共报警", "043 公共停机报警", "044 公共警告报警", _
                                   "045 保留", "046 电池电压过高", "047 电池电压过低", "048 保留", "049 预热", "050 保留", "051 保留", "052 保留", "053 保留", "054 保留", "055 保留", "056 保留", "057 保留", "058 保留", "059 输入口1有效", "060 输入口2有效", "061 输入口3有效", _
                                   "062 输入口4有效", "063 输入口5有效", "064 保留", "065 保留", "066 保留", "067 紧急停机报警", "068 起动失败报警", "069 停机失败警告", "070 发动机欠速警告", "071 发动机欠速停机", "072 发动机超速警告", "073 发动机超速停机", "074 保留", "075 保留", "076 保留", "077 保留", "078 保留", _
                                   "079 发动机温度高警告", "080 发动机温度低警告", "081 发动机温度高停机", "082 保留", "083 发动机油压低警告", "084 发动机油压低停机", "085 保留", "086 保留", "087 保留", "088 保留", "089 保留", "090 保留", "091 保留", "092 保留", "093 传感器1高警告", "094 传感器1低警告", "095 传感器1高停机", _
                                   "096 传感器1低停机", "097 传感器2高警告", "098 传感器2低警告", "099 传感器2高停机", "100 传感器2低停机", "101 传感器3高警告", "102 传感器3低警告", "103 传感器3高停机", "104 传感器3低停机", "105 传感器4高警告", "106 传感器4低警告", "107 传感器4高停机", "108 传感器4低停机", "109 传感器5高警告", "110 传感器5低警告", "111 传感器5高停机", "112 传感器5低停机", "113 超流量停机", "114 超流量警告", "115 保留", "116 保留", "117 保留", "118 保留", "119 保留"}
    ''' <summary>
    ''' Traditional Chinese outputs in the same 120 positions. A code inserted here without the
    ''' matching change in Output_C and Output_E moves every later index out of step.
    ''' </summary>
    Public Output_TW() As String = {"000 未使用", "001 自定義時間段輸出1", "002 自定義時間段輸出2", "003 自定義時間段輸出3", "004 自定義時間段輸出4", "005 自定義時間段輸出5", "006 自定義時間段輸出6", "007 自定義組合輸出1", "008 自定義組合輸出2", "009 自定義組合輸出3", "010 自定義組合輸出4", _
                                    "011 自定義組合輸出5", "012 自定義組合輸出6", "013 保留", "014 保留", "015 風門控制", "016 音響報警", "017 百葉窗控制", "018 燃油泵控制", "019 加熱器控制", "020 冷卻器控制", "021 預潤滑輸出", "022 保留", "023 機油預潤滑輸出", "024 遠程控制", "025 保留", "026 保留", "027 保留", _
                                    "028 起動繼電器輸出", "029 燃油繼電器輸出", "030 怠速控制", "031 升速輸出", "032 降速輸出", "033 得電停機控制", "034 運行鑰匙開關控制", "035 保留", "036 保留", "037 保留", "038 起動成功輸出", "039 正常運行輸出", "040 保留", "041 保留", "042 公共報警", "043 公共停機報警", "044 公共警告報警", _
                                    "045 保留", "046 電池電壓過高", "047 電池電壓過低", "048 保留", "049 預熱", "050 保留", "051 保留", "052 保留", "053 保留", "054 保留", "055 保留", "056 保留", "057 保留", "058 保留", "059 輸入口1有效", "060 輸入口2有效", "061 輸入口3有效", _
                                    "062 輸入口4有效", "063 輸入口5有效", "064 保留", "065 保留", "066 保留", "067 緊急停機報警", "068 起動失敗報警", "069 停機失敗警告", "070 發動機欠速警告", "071 發動機欠速停機", "072 發動機超速警告", "073 發動機超速停機", "074 保留", "075 保留", "076 保留", "077 保留", "078 保留", _
                                    "079 發動機溫度高警告", "080 發動機溫度低警告", "081 發動機溫度高停機", "082 保留", "083 發動機油壓低警告", "084 發動機油壓低停機", "085 保留", "086 保留", "087 保留", "088 保留", "089 保留", "090 保留", "091 保留", "092 保留", "093 傳感器1高警告", "094 傳感器1低警告", "095 傳感器1高停機", _
                                    "096 傳感器1低停機", "097 傳感器2高警告", "098 傳感器2低警告", "099 傳感器2高停機", "100 傳感器2低停機", "101 傳感器3高警告", "102 傳感器3低警告", "103 傳感器3高停機", "104 傳感器3低停機", "105 傳感器4高警告", "106 傳感器4低警告", "107 傳感器4高停機", "108 傳感器4低停機", "109 傳感器5高警告", "110 傳感器5低警告", "111 傳感器5高停機", "112 傳感器5低停機", "113 超流量停機", "114 超流量警告", "115 保留", "116 保留", "117 保留", "118 保留", "119 保留"}
    ''' <summary>
    ''' English outputs at the same positions. Index 68 carries a trailing space, so the texts
    ''' should be matched by position rather than compared as strings.
    ''' </summary>
    Public Output_E() As String = {"000 Not Used", "001 Custom Period 1", "002 Custom Period 2", "003 Custom Period 3", "004 Custom Period 4", "005 Custom Period 5", "006 Custom Period 6", "007 Custom Combined 1", "008 Custom Combined 2", "009 Custom Combined 3", "010 Custom Combined 4", _
                                       "011 Custom Combined 5", "012 Custom Combined 6", "013 Reserved", "014 Reserved", "015 Air Damper Control", "016 Audible Alarm", "017 Louver Control", "018 Fuel Pump Control", "019 Heater Control", "020 Cooler Control", "021 Lubrication Output", "022 Reserved", "023 Pre-lubricate", "024 Remote Control", "025 Reserved", "026 Reserved", "027 Reserved", _
                                       "028 Start Relay", "029 Fuel Relay", "030 Idle Control", "031 Speed Up Output", "032 Speed Drop Output", "033 Energise to Stop", "034 Run Key Switch", "035 Reserved", "036 Reserved", "037 Reserved", "038 Crank Success", "039 Normal Running", "040 Reserved", "041 Reserved", "042 Common Alarm", "043 Common Shutdown", "044 Common Warning", _
                                       "045 Reserved", "046 Battery Overvolt", "047 Battery Undervolt", "048 Reserved", "049 Preheat", "050 Reserved", "051 Reserved", "052 Reserved", "053 Reserved", "054 Reserved", "055 Reserved", "056 Reserved", "057 Reserved", "058 Reserved", "059 Input 1 Active", "060 Input 2 Active", "061 Input 3 Active", _
                                       "062 Input 4 Active", "063 Input 5 Active", "064 Reserved", "065 Reserved", "066 Reserved", "067 Emergency Stop", "068 Failed to Start ", "069 Failed to Stop", "070 Under Speed Warn", "071 UnderSpeedShutdown", "072 Over Speed Warn", "073 OverSpeedShutdown", "074 Reserved", "075 Reserved", "076 Reserved", "077 Reserved", "078 Reserved", _
                                       "079 High Temp.Warning", "080 Low Temp.Warning", "081 High Temp.Shutdown", "082 Reserved", "083 Engine Low OP Warn", "084 Engine Low OP Shut", "085 Reserved", "086 Reserved", "087 Reserved", "088 Reserved", "089 Reserved", "090 Reserved", "091 Reserved", "092 Reserved", "093 Sensor 1 High Warn", "094 Sensor 1 Low Warn", "095 Sensor 1 High Shut", _
                                       "096 Sensor 1 Low Shut", "097 Sensor 2 High Warn", "098 Sensor 2 Low Warn", "099 Sensor 2 High Shut", "100 Sensor 2 Low Shut", "101 Sensor 3 High Warn", "102 Sensor 3 Low Warn", "103 Sensor 3 High Shut", "104 Sensor 3 Low Shut", "105 Sensor 4 High Warn", "106 Sensor 4 Low Warn", "107 Sensor 4 High Shut", "108 Sensor 4 Low Shut", "109 Sensor 5 High Warn", "110 Sensor 5 Low Warn", "111 Sensor 5 High Shut", "112 Sensor 5 Low Shut", "113 OverFlowShutdown", "114 Over Flow Warn", "115 Reserved", "116 Reserved", "117 Reserved", "118 Reserved", "119 Reserved"}

    ''' <summary>
    ''' Speed adjustment interfaces 0 to 4: not used, relay, analog governor, CAN and throttle. The
    ''' leading digit of each text equals its index.
    ''' </summary>
    Public AdjustSpeedInterface_C() As String = {"0 未使用", "1 继电器调速", "2 GOV模拟量调速", "3 CAN调速", "4 油门调速"}
    Public AdjustSpeedInterface_TW() As String = {"0 未使用", "1 繼電器調速", "2 GOV模擬量調速", "3 CAN調速", "4 油門調速"}
    Public AdjustSpeedInterface_E() As String = {"0 Not Used", "1 Relay AdjSpeed", "2 Gov AdjSpeed", "3 CAN AdjSpeed", "4 Throttle AdjSpeed"}

    ''' <summary>
    ''' Speed adjustment mode: 0 auto, 1 manual, and 2 keeps the mode in force before power was
    ''' lost. Auto sits at 0 here but at 2 in SDModule, while manual is index 1 in both.
    ''' </summary>
    Public AdjustSpeedMode_C() As String = {"0 自动模式", "1 手动模式", "2 保持断电前模式"}
    Public AdjustSpeedMode_TW() As String = {"0 自動模式", "1 手動模式", "2 保持斷電前模式"}
    ''' <summary>
    ''' The English entry at 0 has a trailing space, unlike the other two.
    ''' </summary>
    Public AdjustSpeedMode_E() As String = {"0 Auto Mode ", "1 Manual Mode", "2 Last Mode"}

    ''' <summary>
    ''' What the speed control follows: 0 outlet pressure, 1 inlet pressure, 2 engine speed and 3
    ''' manual adjustment.
    ''' </summary>
    Public AdjustSpeedTarget_C() As String = {"0 出水压力", "1 进水压力", "2 发动机转速", "3 手动调速"}
    Public AdjustSpeedTarget_TW() As String = {"0 出水壓力", "1 進水壓力", "2 發動機轉速", "3 手動調速"}
    Public AdjustSpeedTarget_E() As String = {"0 Outlet Pressure", "1 Inlet Pressure", "2 Engine Speed", "3 Manual Adjust Speed"}

    ''' <summary>
    ''' Load state: 0 off load and 1 on load.
    ''' </summary>
    Public LoadMode_C() As String = {"不带载", "带载"}
    Public LoadMode_TW() As String = {"不帶載", "帶載"}
    Public LoadMode_E() As String = {"Off Load", "On Load"}

    ''' <summary>
    ''' Repeat period: 0 monthly, 1 weekly and 2 daily.
    ''' </summary>
    Public CycleMode_C() As String = {"每月", "每周", "每天"}
    Public CycleMode_TW() As String = {"每月", "每周", "每天"}
    Public CycleMode_E() As String = {"Monthly", "Weekly", "Daily"}

    ''' <summary>
    ''' Weekday names from Sunday at 0 to Saturday at 6, the same order as the .NET DayOfWeek
    ''' enumeration. A DayOfWeek value converted to Integer therefore indexes the matching name
    ''' directly; for example, DayOfWeek.Wednesday is 3.
    ''' </summary>
    Public WeekList_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public WeekList_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public WeekList_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}

    ''' <summary>
    ''' Eleven sources: 0 is the ECU and 1 to 10 are programmable sensors, so for 1 to 10 the index
    ''' equals the sensor number. The English texts call them flexible sensors.
    ''' </summary>
    Public SensorSelect1_C() As String = {"ECU", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", "可编程传感器6", "可编程传感器7", "可编程传感器8", "可编程传感器9", "可编程传感器10"}
    Public SensorSelect1_TW() As String = {"ECU", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "可編程傳感器6", "可編程傳感器7", "可編程傳感器8", "可編程傳感器9", "可編程傳感器10"}
    Public SensorSelect1_E() As String = {"ECU", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", "Flexible Sensor6", "Flexible Sensor7", "Flexible Sensor8", "Flexible Sensor9", "Flexible Sensor10"}

    ''' <summary>
    ''' Six entries: 0 not used and 1 to 5 programmable sensors. This is the same layout as
    ''' SensorSet, but without a numeric prefix in the text.
    ''' </summary>
    Public SensorSelect_C() As String = {"不使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5"}
    Public SensorSelect_TW() As String = {"不使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5"}
    Public SensorSelect_E() As String = {"Not Used", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5"}

    ''' <summary>
    ''' SensorSelect plus outlet pressure at index 6; indexes 0 to 5 match SensorSelect exactly.
    ''' </summary>
    Public SensorSelectLL_C() As String = {"不使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", "出水压力"}
    Public SensorSelectLL_TW() As String = {"不使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "出水壓力"}
    Public SensorSelectLL_E() As String = {"Not Used", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", "OutLetPress"}

    ''' <summary>
    ''' Nine entries: 0 not used and 1 to 8 programmable sensors, so the index equals the sensor
    ''' number.
    ''' </summary>
    Public AdjustSensorSelect_C() As String = {"不使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", "可编程传感器6", "可编程传感器7", "可编程传感器8"}
    Public AdjustSensorSelect_TW() As String = {"不使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "可編程傳感器6", "可編程傳感器7", "可編程傳感器8"}
    Public AdjustSensorSelect_E() As String = {"Not Used", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", "Flexible Sensor6", "Flexible Sensor7", "Flexible Sensor8"}

    ''' <summary>
    ''' Time base: 0 is the running time of the set and 1 is the real-time clock.
    ''' </summary>
    Public ClockType_C() As String = {"机组运行时间", "实时时钟"}
    Public ClockType_TW() As String = {"機組運行時間", "實時時鐘"}
    Public ClockType_E() As String = {"Runing Time", "Real Time Clock"}

    ''' <summary>
    ''' Maintenance action with none first: 0 none, 1 warn, 2 shutdown. DeadlineAction holds the
    ''' same three in the same order.
    ''' </summary>
    Public MaintainActionType_C() As String = {"无动作", "警告", "报警停机"}
    Public MaintainActionType_TW() As String = {"無動作", "警告", "報警停機"}
    Public MaintainActionType_E() As String = {"None", "Warn", "Shutdown"}

    ''' <summary>
    ''' Same sixteen temperature curve codes as TemperatureCureTypeRIU, with all three custom curves
    ''' named. The two tables differ only in small spelling details of the custom labels.
    ''' </summary>
    Public TemperatureCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only temperature table that matches TemperatureCureTypeRes in meaning at every
    ''' index: 02 and 03 are reserved, and 04 to 12 are named.
    ''' </summary>
    Public TemperatureCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Cu50", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Sixteen curve codes in which only 00 not used and 02, the custom 4-20 mA curve, have names.
    ''' All other codes are reserved, yet all sixteen slots remain, so 02 keeps index 2.
    ''' </summary>
    Public Sensor9_10_C() As String = {"00 不使用", "01 保留", "02 自定义4-20mA曲线", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Sensor9_10_TW() As String = {"00 不使用", "01 保留", "02 自定義4-20mA曲綫", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Sensor9_10_E() As String = {"00 Not Used", "01 Reserved", "02 Custom 4-20mA Curve", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Same order as Action: 0 warn, 1 shutdown, 2 none.
    ''' </summary>
    Public SensorAction_C() As String = {"警告", "报警停机", "无动作"}
    Public SensorAction_TW() As String = {"警告", "報警停機", "無動作"}
    Public SensorAction_E() As String = {"Warn", "Shutdown", "None"}

    ''' <summary>
    ''' Temperature units: 0 Celsius and 1 Fahrenheit. The symbols are the same in all three arrays.
    ''' </summary>
    Public TempUnit_C() As String = {"℃", "℉"}
    Public TempUnit_TW() As String = {"℃", "℉"}
    Public TempUnit_E() As String = {"℃", "℉"}

    ''' <summary>
    ''' Single entry, percent, so 0 is the only valid index; any other index raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public LevelUnit_C() As String = {"%"}
    Public LevelUnit_TW() As String = {"%"}
    Public LevelUnit_E() As String = {"%"}

    ''' <summary>
    ''' Value source: 0 analog input and 1 ECU.
    ''' </summary>
    Public Dplus_C() As String = {"模拟量", "ECU"}
    Public Dplus_TW() As String = {"模擬量", "ECU"}
    Public Dplus_E() As String = {"Analog Quantity", "ECU"}

    ''' <summary>
    ''' Pressure units: 0 kPa, 1 bar and 2 psi, identical across the three languages.
    ''' </summary>
    Public PressureUnit_C() As String = {"kPa", "bar", "psi"}
    Public PressureUnit_TW() As String = {"kPa", "bar", "psi"}
    Public PressureUnit_E() As String = {"kPa", "bar", "psi"}

    ''' <summary>
    ''' Same contents as PressureUnit but separate array instances, so changing one leaves the other
    ''' as it was.
    ''' </summary>
    Public WaterPressureUnit_C() As String = {"kPa", "bar", "psi"}
    Public WaterPressureUnit_TW() As String = {"kPa", "bar", "psi"}
    Public WaterPressureUnit_E() As String = {"kPa", "bar", "psi"}

    ''' <summary>
    ''' Flow units: 0 cubic metres per hour and 1 litres per second.
    ''' </summary>
    Public FlowUnit_C() As String = {"m³/h", "L/s"}
    Public FlowUnit_TW() As String = {"m³/h", "L/s"}
    Public FlowUnit_E() As String = {"m³/h", "L/s"}

    ''' <summary>
    ''' Single vibration unit, millimetres per second, so only index 0 exists.
    ''' </summary>
    Public ShakeUnit_C() As String = {"mm/s"}
    Public ShakeUnit_TW() As String = {"mm/s"}
    Public ShakeUnit_E() As String = {"mm/s"}

    ''' <summary>
    ''' Pressure curve table with all three custom curves named, using the same codes and order as
    ''' PressureCureTypeRIU; the bar unit is written with a capital B here.
    ''' </summary>
    Public PressureCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only pressure table, with 02 and 03 reserved as in PressureCureTypeRes.
    ''' </summary>
    Public PressureCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Level curve table laid out like LevelCureTypeRIU: SGD at 04, SGH at 05 and the resistance
    ''' spans at 06 to 10. Here the lower bound of each span is written without the ohm sign.
    ''' </summary>
    Public YeWeiCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 SGD", "05 SGH", "06 4-126Ω", "07 0-130Ω", "08 0-190Ω", "09 10-180Ω", "10 10-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public YeWeiCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 SGD", "05 SGH", "06 4-126Ω", "07 0-130Ω", "08 0-190Ω", "09 10-180Ω", "10 10-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public YeWeiCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 SGD", "05 SGH", "06 4-126Ω", "07 0-130Ω", "08 0-190Ω", "09 10-180Ω", "10 10-120Ω", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only counterpart of YeWeiCureType with 02 and 03 reserved.
    ''' </summary>
    Public YeWeiCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 4-126Ω", "07 0-130Ω", "08 0-190Ω", "09 10-180Ω", "10 10-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public YeWeiCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 4-126Ω", "07 0-130Ω", "08 0-190Ω", "09 10-180Ω", "10 10-120Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public YeWeiCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 SGD", "05 SGH", "06 4-126Ω", "07 0-130Ω", "08 0-190Ω", "09 10-180Ω", "10 10-120Ω", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' A shorter level curve layout with no voltage curve, so SGD is at 03 and SGH at 04, one
    ''' position lower than in YeWeiCureType and LevelCureTypeRIU. A stored code 04 therefore reads
    ''' SGH here but SGD in those tables.
    ''' </summary>
    Public LevelCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 SGD", "04 SGH", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 SGD", "04 SGH", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureType_E() As String = {"0 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 SGD", "04 SGH", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Flow curve codes in which only the three custom curves, 01 to 03, are named.
    ''' </summary>
    Public FlowTypeCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Flow table that names only the custom resistance curve at 01.
    ''' </summary>
    Public FlowTypeCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}


    ''' <summary>
    ''' Eight sensor types: 0 not used, then temperature, pressure, level, flow, pipe pressure,
    ''' inlet pressure and water level. SensorType1, SensorType2 and SensorType3 are its first four,
    ''' five and six entries. An index therefore keeps one meaning across all four tables as long as
    ''' it is in range.
    ''' </summary>
    Public SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "管网压力传感器", "进水压力传感器", "水池水位传感器"}
    Public SensorType_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "管網壓力傳感器", "進水壓力傳感器", "水池水位傳感器"}
    Public SensorType_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor", "Pipe Pressure Sensor", "Inlet Pressure", "Water Level Sensor"}

    ''' <summary>
    ''' First four SensorType entries; flow and every later type, from index 4 up, have no slot
    ''' here.
    ''' </summary>
    Public SensorType1_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器"}
    Public SensorType1_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器"}
    Public SensorType1_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor"}

    ''' <summary>
    ''' First five SensorType entries, ending with flow at 4.
    ''' </summary>
    Public SensorType2_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器"}
    Public SensorType2_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器"}
    Public SensorType2_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor"}

    ''' <summary>
    ''' First six SensorType entries, ending with pipe pressure at 5.
    ''' </summary>
    Public SensorType3_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "管网压力传感器"}
    Public SensorType3_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "管網壓力傳感器"}
    Public SensorType3_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor", "Pipe Pressure Sensor"}


    ''' <summary>
    ''' Same five types, in the same order, as SensorType2.
    ''' </summary>
    Public SensorTypeAIN8_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器"}
    Public SensorTypeAIN8_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器"}
    Public SensorTypeAIN8_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor"}

    ''' <summary>
    ''' SensorTypeAIN8 with digital input appended at index 5. In SensorTypeInput digital input is
    ''' at 4 instead, so the two tables disagree from index 4 on.
    ''' </summary>
    Public SensorTypeAIN8_C1() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "开关量输入口"}
    Public SensorTypeAIN8_TW1() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "開關量輸入口"}
    Public SensorTypeAIN8_E1() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor", "Digital Input"}

    ''' <summary>
    ''' Temperature curves where only 01 to 03, the custom curves, and 11, PT100, are named and the
    ''' rest are reserved. PT100 therefore keeps index 11 as in the other temperature tables.
    ''' </summary>
    Public TemperatureCureType_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureType_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureType_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 PT100", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Pressure curves that name only the three custom curves at 01 to 03.
    ''' </summary>
    Public PressureType_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureType_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureType_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Percentage curves with the same three custom entries and the same reserved slots as
    ''' PressureType_AIN8.
    ''' </summary>
    Public PercentageType_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PercentageType_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PercentageType_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Percentage curves that name only the custom resistance curve at 01.
    ''' </summary>
    Public PercentageType1_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PercentageType1_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PercentageType1_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}


    ''' <summary>
    ''' Nineteen engine states, indexes 0 to 18, ordered along a start and stop cycle. They run from
    ''' standby through preheat, fuel, cranking, safety delay, idle, warm-up, waiting for load and
    ''' normal running to cooling, stop idle and the stop checks. Indexes 16 to 18 add lubrication
    ''' and suction pump steps.
    ''' </summary>
    Public GensState_C() As String = {"待机", "预热延时", "燃油输出", "起动延时", "起动间隔", "安全延时", "开机怠速", "高速暖机", "准备带载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "停稳后延时", "预润滑输出", "吸水泵起动间隔", "等待吸水泵压力到"}
    Public GensState_TW() As String = {"待機", "預熱延時", "燃油輸出", "起動延時", "起動間隔", "安全延時", "開機怠速", "高速暖機", "準備帶載", "正常運行", "高速散熱", "停機怠速", "得電停機", "等待停穩", "停機失敗", "停穩後延時", "預潤滑輸出", "吸水泵起動間隔", "等待吸水泵壓力到"}
    ''' <summary>
    ''' English states at the same nineteen positions; index 5 carries a trailing space.
    ''' </summary>
    Public GensState_E() As String = {"At Rest", "Pre-heating", "Fuel On", "Cranking", "Crank Rest", "Safety On ", "Start Idle", "Warming Up", "Waiting For Load", "Normal Running", "Cooling Time", "Stop Idle", "ETS Solenoid Hold", "Fail to Stop Delay", "Failed to Stop", "After Stop Time", "Lubrication Output", "Suct.PumpCrankRest", "Waiting Press.to"}

    ''' <summary>
    ''' Three slots where the first has no text; 1 is the remote start delay and 2 the remote stop
    ''' delay.
    ''' </summary>
    Public RemoteStartState_C() As String = {"", "远程开机延时", "远程停机延时"}
    Public RemoteStartState_TW() As String = {"", "遠程開機延時", "遠程停機延時"}
    Public RemoteStartState_E() As String = {"", "RemoteStartDelay", "RemoteStopDelay"}

    ''' <summary>
    ''' Start request sources: 0 none, 1 remote start, 2 high water level, 3 low pipe pressure and 4
    ''' scheduled run.
    ''' </summary>
    Public RemoteStartType_C() As String = {"无效", "远程开机", "水位高开机", "管网压力低开机", "调度开机"}
    Public RemoteStartType_TW() As String = {"無效", "遠程開機", "水位高開機", "管網壓力低開機", "調度開機"}
    Public RemoteStartType_E() As String = {"Wait For", "RemoteStart", "High Level Start", "Low PipePressure", "Scheduled Run"}

    ''' <summary>
    ''' None, warn, shutdown in that order, the same as MaintainActionType.
    ''' </summary>
    Public DeadlineAction_C() As String = {"无动作", "警告", "报警停机"}
    Public DeadlineAction_TW() As String = {"無動作", "警告", "報警停機"}
    Public DeadlineAction_E() As String = {"None", "Warn", "Shutdown"}

    ''' <summary>
    ''' Nine start and stop event names with reserved placeholders at 4 and 6. These keep scheduled
    ''' start at 5, low pipe pressure start at 7 and high level start at 8.
    ''' </summary>
    Public StartEvent_C() As String = {"手动开机", "手动停机", "自动停机", "远端开机", "保留", "调度开机", "保留", "管网压力低开机", "液位高开机"}
    Public StartEvent_TW() As String = {"手動開機", "手動停機", "自動停機", "遠端開機", "保留", "調度開機", "保留", "管網壓力低開機", "液位高開機"}
    Public StartEvent_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start", "Reserved", "Scheduled Start", "Reserved", "PipePressLowStart", "Level High Start"}

    ''' <summary>
    ''' Declared with an empty initializer, so the array exists but has length zero. Any index
    ''' raises IndexOutOfRangeException until the field is given a new array.
    ''' </summary>
    Public Indicate_C_real() As String = {}
    ''' <summary>
    ''' Empty like Indicate_C_real: Length is 0 rather than Nothing, and UBound returns -1, so a For
    ''' loop from 0 to UBound runs no iterations.
    ''' </summary>
    Public Indicate_TW_real() As String = {}
    Public Indicate_E_real() As String = {}

    ''' <summary>
    ''' Ninety-six shutdown alarm names. Each programmable sensor has a block of four from 24: open,
    ''' high, low and reserved, so sensor n starts at 24 + 4(n - 1). For example, sensor 3 high is
    ''' 24 + 8 + 1 = 33. Shutdowns for inputs 1 to 5 are at 64 to 68, and maintenance items sit at
    ''' 80 to 89 in Maintain_name order.
    ''' </summary>
    Public ShutDown_C() As String = {"紧急停机报警", "发动机超速停机", "发动机欠速停机", "速度信号丢失报警", "保留", "保留", "保留", "保留", "起动失败报警", "保留", "保留", "ECU报警停机", "水位低输入停机", "冷却液位低输入报警停机", "温度高输入报警停机", "油压低输入报警停机", _
                                    "ECU通信失败报警停机", "发动机温度高停机", "发动机温度低停机", "保留", "保留", "发动机油压高停机", "发动机油压低停机", "保留", _
                                    "可编程传感器1开路停机", "可编程1高报警停机", "可编程1低报警停机", "保留", "可编程传感器2开路停机", "可编程2高报警停机", "可编程2低报警停机", "保留", _
                                    "可编程传感器3开路停机", "可编程3高报警停机", "可编程3低报警停机", "保留", "可编程传感器4开路停机", "可编程4高报警停机", "可编程4低报警停机", "保留", _
                                    "可编程传感器5开路停机", "可编程5高报警停机", "可编程5低报警停机", _
                                    "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                    "排气压力过高停机", "保留", "保留", "保留", "保留", "保留", "保留", _
                                    "输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                    "授权时间到停机", "超流量报警停机", "保留", "保留", "机滤维护时间到", "油滤维护时间到", "润滑油维护时间到", "空滤维护时间到", _
                                    "维护5时间到", "维护6时间到", "维护7时间到", "维护8时间到", "维护9时间到", "维护10时间到", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' Traditional Chinese shutdowns in the same 96 positions; every sensor, input and maintenance
    ''' block starts at the same index as in ShutDown_C.
    ''' </summary>
    Public ShutDown_TW() As String = {"緊急停機報警", "發動機超速停機", "發動機欠速停機", "速度信號丟失報警", "保留", "保留", "保留", "保留", "起動失敗報警", "保留", "保留", "ECU報警停機", "水位低輸入停機", "冷卻液位低輸入報警停機", "溫度高輸入報警停機", "油壓低輸入報警停機", _
                                     "ECU通信失敗報警停機", "發動機溫度高停機", "發動機溫度低停機", "保留", "保留", "發動機油壓高停機", "發動機油壓低停機", "保留", _
                                     "可編程傳感器1開路停機", "可編程1高報警停機", "可編程1低報警停機", "保留", "可編程傳感器2開路停機", "可編程2高報警停機", "可編程2低報警停機", "保留", _
                                     "可編程傳感器3開路停機", "可編程3高報警停機", "可編程3低報警停機", "保留", "可編程傳感器4開路停機", "可編程4高報警停機", "可編程4低報警停機", "保留", _
                                     "可編程傳感器5開路停機", "可編程5高報警停機", "可編程5低報警停機", _
                                     "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "排气压力过高停机", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "輸入口1停機", "輸入口2停機", "輸入口3停機", "輸入口4停機", "輸入口5停機", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "授權時間到停機", "超流量報警停機", "保留", "保留", "機濾維護時間到", "油濾維護時間到", "潤滑油維護時間到", "空濾維護時間到", _
                                     "維護5時間到", "維護6時間到", "維護7時間到", "維護8時間到", "維護9時間到", "維護10時間到", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English shutdowns in the same 96 positions. Indexes 14 and 17 both read as high-temperature
    ''' shutdowns but are different positions, so the index, not the text, identifies the alarm.
    ''' </summary>
    Public ShutDown_E() As String = {"Emergency Stop", "Overspeed Shutdown", "Underspeed Shutdown", "Loss of Speed Signal", "Reserved", "Reserved", "Reserved", "Reserved", "Failed to Start", "Reserved", "Reserved", "ECU Shutdown", "Low WtLevel Shutdown", "Low Level Shutdown", "High Temp. Shutdown", "Low OilPress Shutdown", _
                                     "ECU COM Fail Shutdown", "High Temp Shutdown", "Low Temp Shutdown", "Reserved", "Reserved", "High OP Shutdown", "Low OP Shutdown", "Reserved", _
                                     "Aux.Sensor 1 Open", "Aux.Sensor 1 High", "Aux.Sensor 1 Low", "Reserved", "Aux.Sensor 2 Open", "Aux.Sensor 2 High", "Aux.Sensor 2 Low", "Reserved", _
                                     "Aux.Sensor 3 Open", "Aux.Sensor 3 High", "Aux.Sensor 3 Low", "Reserved", "Aux.Sensor 4 Open", "Aux.Sensor 4 High", "Aux.Sensor 4 Low", "Reserved", _
                                     "Aux.Sensor 5 Open", "Aux.Sensor 5 High", "Aux.Sensor 5 Low", _
                                     "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "HighAirPressureShut", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Input 5 Shutdown", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "MandateTimeOver Shut", "Over Flow Shutdown", "Reserved", "Reserved", "Engine OilFilter Over", "Fuel Filter TimeOver", "EngineLubricant Over", "Engine AirFilter Over", _
                                     "Maintenance 5 Over", "Maintenance 6 Over", "Maintenance 7 Over", "Maintenance 8 Over", "Maintenance 9 Over", "Maintenance 10 Over", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Sixty-four indication names: 0 to 31 reserved, indications for inputs 1 to 5 at 32 to 36,
    ''' and maintenance items at 48 to 57 in Maintain_name order, with the rest reserved. Input n
    ''' sits at 31 + n here but at 63 + n in ShutDown and Warn.
    ''' </summary>
    Public Indicate_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "输入口1指示", "输入口2指示", "输入口3指示", "输入口4指示", "输入口5指示", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                     "发动机机滤维护时间到", "发动机油滤维护时间到", "发动机润滑油维护时间到", "发动机空滤维护时间到", "维护5时间到", "维护6时间到", "维护7时间到", "维护8时间到", "维护9时间到", "维护10时间到", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' Traditional Chinese indications in the same 64 positions as Indicate_C.
    ''' </summary>
    Public Indicate_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                      "輸入口1指示", "輸入口2指示", "輸入口3指示", "輸入口4指示", "輸入口5指示", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                      "發動機機濾維護時間到", "發動機油濾維護時間到", "發動機潤滑油維護時間到", "發動機空濾維護時間到", "維護5時間到", "維護6時間到", "維護7時間到", "維護8時間到", "維護9時間到", "維護10時間到", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English indications. The maintenance texts at 48 to 57 are the same strings as ShutDown_E at
    ''' 80 to 89.
    ''' </summary>
    Public Indicate_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "Input 1 Indication", "Input 2 Indication", "Input 3 Indication", "Input 4 Indication", "Input 5 Indication", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "Engine OilFilter Over", "Fuel Filter TimeOver", "EngineLubricant Over", "Engine AirFilter Over", "Maintenance 5 Over", "Maintenance 6 Over", "Maintenance 7 Over", "Maintenance 8 Over", "Maintenance 9 Over", "Maintenance 10 Over", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Ninety-six warning names that share ShutDown_C's positions for many entries. These include
    ''' temperature high and low at 17 and 18, oil pressure high and low at 21 and 22, sensor blocks
    ''' from 24, inputs at 64 to 68 and maintenance at 80 to 89. In each sensor block the fourth
    ''' slot is a sensor error instead of reserved, so sensor 2 error is 24 + 4 + 3 = 31. Speed
    ''' entries are not aligned: overspeed is 0 here but 1 in ShutDown_C.
    ''' </summary>
    Public Warn_C() As String = {"发动机超速警告", "发动机欠速警告", "速度信号丢失警告", "请手动再生", "NCD错误", "保留", "保留", "保留", "停机失败警告", "充电失败警告", "电池过压警告", "电池欠压警告", "保留", "保留", "保留", "ECU警告", _
                                 "保留", "发动机温度高警告", "发动机温度低警告", "保留", "保留", "发动机油压高警告", "发动机油压低警告", "保留", _
                                 "可编程传感器1开路警告", "可编程传感器1高警告", "可编程传感器1低警告", "可编程传感器1错误", "可编程传感器2开路警告", "可编程传感器2高警告", "可编程传感器2低警告", "可编程传感器2错误", _
                                 "可编程传感器3开路警告", "可编程传感器3高警告", "可编程传感器3低警告", "可编程传感器3错误", "可编程传感器4开路警告", "可编程传感器4高警告", "可编程传感器4低警告", "可编程传感器4错误", _
                                 "可编程传感器5开路警告", "可编程传感器5高警告", "可编程传感器5低警告", "可编程传感器5错误", _
                                 "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                 "出水压力高回怠速", "保留", "授权时间到警告", "超流量警告", "保留", "保留", "保留", _
                                 "输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "保留", "保留", "保留", "保留", "保留", "电池亏电警告", "保留", "保留", "保留", "保留", "保留", _
                                 "机滤维护时间到", "油滤维护时间到", "润滑油维护时间到", "空滤维护时间到", _
                                 "维护5时间到", "维护6时间到", "维护7时间到", "维护8时间到", "维护9时间到", "维护10时间到", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' Traditional Chinese warnings in the same 96 positions as Warn_C.
    ''' </summary>
    Public Warn_TW() As String = {"發動機超速警告", "發動機欠速警告", "速度信號丟失警告", "請手動再生", "NCD錯誤", "保留", "保留", "保留", "停機失敗警告", "充電失敗警告", "電池過壓警告", "電池欠壓警告", "保留", "保留", "保留", "ECU警告", _
                                  "保留", "發動機溫度高警告", "發動機溫度低警告", "保留", "保留", "發動機油壓高警告", "發動機油壓低警告", "保留", _
                                  "可編程傳感器1開路警告", "可編程傳感器1高警告", "可編程傳感器1低警告", "可編程傳感器1錯誤", "可編程傳感器2開路警告", "可編程傳感器2高警告", "可編程傳感器2低警告", "可編程傳感器2錯誤", _
                                  "可編程傳感器3開路警告", "可編程傳感器3高警告", "可編程傳感器3低警告", "可編程傳感器3錯誤", "可編程傳感器4開路警告", "可編程傳感器4高警告", "可編程傳感器4低警告", "可編程傳感器4錯誤", _
                                  "可編程傳感器5開路警告", "可編程傳感器5高警告", "可編程傳感器5低警告", "可編程傳感器5錯誤", _
                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                  "出水壓力高回怠速", "保留", "授權時間到警告", "超流量警告", "保留", "保留", "保留", _
                                  "輸入口1警告", "輸入口2警告", "輸入口3警告", "輸入口4警告", "輸入口5警告", "保留", "保留", "保留", "保留", "保留", "電池虧電警告", "保留", "保留", "保留", "保留", "保留", _
                                  "機濾維護時間到", "油濾維護時間到", "潤滑油維護時間到", "空濾維護時間到", _
                                  "維護5時間到", "維護6時間到", "維護7時間到", "維護8時間到", "維護9時間到", "維護10時間到", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English warnings. Index 74, a starting-battery undervoltage, is separate from index 11,
    ''' general battery undervoltage, and both positions must keep their own texts.
    ''' </summary>
    Public Warn_E() As String = {"Over Speed Warn", "Under Speed Warn", "Loss of Speed Signal", "Manual Regen Required", "NCD Error", "Reserved", "Reserved", "Reserved", "Failed to Stop", "Charging Failed", "Battery Overvoltage", "Battery Undervoltage", "Reserved", "Reserved", "Reserved", "ECU Warn", _
                                 "Reserved", "High Temp Warn", "Low Temp Warn", "Reserved", "Reserved", "High OP Warn", "Low OP Warn", "Reserved", _
                                 "Aux.Sensor 1 Open", "Aux.Sensor 1 High", "Aux.Sensor 1 Low", "Aux.Sensor1 Error", "Aux.Sensor 2 Open", "Aux.Sensor 2 High", "Aux.Sensor 2 Low", "Aux.Sensor2 Error", _
                                 "Aux.Sensor 3 Open", "Aux.Sensor 3 High", "Aux.Sensor 3 Low", "Aux.Sensor3 Error", "Aux.Sensor 4 Open", "Aux.Sensor 4 High", "Aux.Sensor 4 Low", "Aux.Sensor4 Error", _
                                 "Aux.Sensor 5 Open", "Aux.Sensor 5 High", "Aux.Sensor 5 Low", "Aux.Sensor5 Error", _
                                 "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                 "OutLetPressHighIdle", "Reserved", "MandateTimeOver Warn", "Over Flow Warn", "Reserved", "Reserved", "Reserved", _
                                 "Input 1 Warn", "Input 2 Warn", "Input 3 Warn", "Input 4 Warn", "Input 5 Warn", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Bat.Start Undervolt", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                 "Engine OilFilter Over", "Fuel Filter TimeOver", "EngineLubricant Over", "Engine AirFilter Over", _
                                 "Maintenance 5 Over", "Maintenance 6 Over", "Maintenance 7 Over", "Maintenance 8 Over", "Maintenance 9 Over", "Maintenance 10 Over", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Three hundred and twenty alarm names, indexes 0 to 319. Engine, generator and mains faults
    ''' run up to 79, digital inputs 1 to 12 sit at 80 to 91, and twenty logic functions at 92 to
    ''' 111. The positions from 112 up are grouped by expansion block. The blocks starting at 130,
    ''' 164, 201, 240 and 277 open with a communication failure, and their analog sensors take three
    ''' slots each: open, high and low. For example, in the block at 201, sensor 5 open is at 201 +
    ''' 1 + 3 × 4 = 214.
    ''' </summary>
    Public AlarmStr_C() As String = {"紧急停机报警", "超速报警", "欠速报警", "速度信号丢失", "发电过频", "发电欠频", "发电过压", "发电欠压", "起动失败报警", "发电过流", "电流不平衡", "接地故障", "逆功率报警", "过功率报警", "失磁故障", "ECU通信失败", "ECU报警", "温度高输入报警", "油压低输入报警", "保留", "保留", "保留", "保留", _
                                     "温度传感器开路", "发动机温度高", "发动机温度低", "温度传感器错误", "油压传感器开路", "油压高", "油压低", "油压传感器错误", "燃油位传感器开路", "燃油位高", "燃油位低", "燃油位传感器错误", _
                                     "可编程传感器1开路", "可编程传感器1高", "可编程传感器1低", "可编程传感器1错误", "可编程传感器2开路", "可编程传感器2高", "可编程传感器2低", "可编程传感器2错误", _
                                     "停机失败", "充电失败", "电池过压", "电池欠压", "同步失败", "保留", "保留", "保留", "电压不同步", "频率不同步", "相位不同步", "市电开关报警", "发电开关报警", "市电合闸失败", "发电合闸失败", "市电分闸失败", "发电分闸失败", "市电过频", "市电欠频", _
                                     "市电过压", "市电欠压", "保留", "保留", "保留", "保留", "维护1时间到", "维护2时间到", "维护3时间到", "水位低报警", "爆震报警", "燃气泄漏报警", "发电逆相序", "发电缺相", "保留", "保留", "保留", "开关转换失败", _
                                     "开关量输入口1", "开关量输入口2", "开关量输入口3", "开关量输入口4", "开关量输入口5", "开关量输入口6", "开关量输入口7", "开关量输入口8", "开关量输入口9", "开关量输入口10", "开关量输入口11", "开关量输入口12", _
                                     "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", _
                                     "DIN16通信失败", "DIN16输入1", "DIN16输入2", "DIN16输入3", "DIN16输入4", "DIN16输入5", "DIN16输入6", "DIN16输入7", "DIN16输入8", "DIN16输入9", "DIN16输入10", "DIN16输入11", "DIN16输入12", "DIN16输入13", "DIN16输入14", "DIN16输入15", "DIN16输入16", "DOUT16通信失败", _
                                     "AIN24 1通信失败", "AIN24 1缸温高", "AIN24 1排温高", "AIN24 1缸温差大", _
                                     "AIN24 1传感器15开路", "AIN24 1传感器15高", "AIN24 1传感器15低", "AIN24 1传感器16开路", "AIN24 1传感器16高", "AIN24 1传感器16低", "AIN24 1传感器17开路", "AIN24 1传感器17高", "AIN24 1传感器17低", _
                                     "AIN24 1传感器18开路", "AIN24 1传感器18高", "AIN24 1传感器18低", "AIN24 1传感器19开路", "AIN24 1传感器19高", "AIN24 1传感器19低", "AIN24 1传感器20开路", "AIN24 1传感器20高", "AIN24 1传感器20低", _
                                     "AIN24 1传感器21开路", "AIN24 1传感器21高", "AIN24 1传感器21低", "AIN24 1传感器22开路", "AIN24 1传感器22高", "AIN24 1传感器22低", "AIN24 1传感器23开路", "AIN24 1传感器23高", "AIN24 1传感器23低", _
                                     "AIN24 1传感器24开路", "AIN24 1传感器24高", "AIN24 1传感器24低", _
                                     "AIN24 2通信失败", "AIN24 2缸温高", "AIN24 2排温高", "AIN24 2缸温差大", _
                                     "AIN24 2传感器15开路", "AIN24 2传感器15高", "AIN24 2传感器15低", "AIN24 2传感器16开路", "AIN24 2传感器16高", "AIN24 2传感器16低", "AIN24 2传感器17开路", "AIN24 2传感器17高", "AIN24 2传感器17低", _
                                     "AIN24 2传感器18开路", "AIN24 2传感器18高", "AIN24 2传感器18低", "AIN24 2传感器19开路", "AIN24 2传感器19高", "AIN24 2传感器19低", "AIN24 2传感器20开路", "AIN24 2传感器20高", "AIN24 2传感器20低", _
                                     "AIN24 2传感器21开路", "AIN24 2传感器21高", "AIN24 2传感器21低", "AIN24 2传感器22开路", "AIN24 2传感器22高", "AIN24 2传感器22低", "AIN24 2传感器23开路", "AIN24 2传感器23高", "AIN24 2传感器23低", _
                                     "AIN24 2传感器24开路", "AIN24 2传感器24高", "AIN24 2传感器24低", _
                                     "功率因数低", "波形失真度高", "发电电压不平衡", _
                                     "AIN8通信失败", "AIN8传感器1开路", "AIN8传感器1高", "AIN8传感器1低", "AIN8传感器2开路", "AIN8传感器2高", "AIN8传感器2低", "AIN8传感器3开路", "AIN8传感器3高", "AIN8传感器3低", "AIN8传感器4开路", "AIN8传感器4高", "AIN8传感器4低", _
                                     "AIN8传感器5开路", "AIN8传感器5高", "AIN8传感器5低", "AIN8传感器6开路", "AIN8传感器6高", "AIN8传感器6低", "AIN8传感器7开路", "AIN8传感器7高", "AIN8传感器7低", "AIN8传感器8开路", "AIN8传感器8高", "AIN8传感器8低", _
                                     "可编程传感器3开路", "可编程传感器3高", "可编程传感器3低", "可编程传感器3错误", "燃料堵塞报警", "增压温度高报警", "燃油温度高报警", "保留", "循环开机通信失败", "保留", "保留", "SGE02-4G通信失败", "保留", "保留", _
                                     "AIN16M02 1通信失败", "AIN16 1传感器1开路", "AIN16 1传感器1高", "AIN16 1传感器1低", "AIN16 1传感器2开路", "AIN16 1传感器2高", "AIN16 1传感器2低", "AIN16 1传感器3开路", "AIN16 1传感器3高", "AIN16 1传感器3低", _
                                     "AIN16 1传感器4开路", "AIN16 1传感器4高", "AIN16 1传感器4低", "AIN16 1传感器5开路", "AIN16 1传感器5高", "AIN16 1传感器5低", "AIN16 1传感器6开路", "AIN16 1传感器6高", "AIN16 1传感器6低", _
                                     "AIN16 1传感器7开路", "AIN16 1传感器7高", "AIN16 1传感器7低", "AIN16 1传感器8开路", "AIN16 1传感器8高", "AIN16 1传感器8低", "AIN16 1传感器9开路", "AIN16 1传感器9高", "AIN16 1传感器9低", _
                                     "AIN16 1传感器10开路", "AIN16 1传感器10高", "AIN16 1传感器10低", "AIN16 1传感器K1开路", "AIN16 1传感器K1高", "AIN16 1传感器K1低", "AIN16 1传感器K2开路", "AIN16 1传感器K2高", "AIN16 1传感器K2低", _
                                     "AIN16M02 2通信失败", "AIN16 2传感器1开路", "AIN16 2传感器1高", "AIN16 2传感器1低", "AIN16 2传感器2开路", "AIN16 2传感器2高", "AIN16 2传感器2低", "AIN16 2传感器3开路", "AIN16 2传感器3高", "AIN16 2传感器3低", _
                                     "AIN16 2传感器4开路", "AIN16 2传感器4高", "AIN16 2传感器4低", "AIN16 2传感器5开路", "AIN16 2传感器5高", "AIN16 2传感器5低", "AIN16 2传感器6开路", "AIN16 2传感器6高", "AIN16 2传感器6低", _
                                     "AIN16 2传感器7开路", "AIN16 2传感器7高", "AIN16 2传感器7低", "AIN16 2传感器8开路", "AIN16 2传感器8高", "AIN16 2传感器8低", "AIN16 2传感器9开路", "AIN16 2传感器9高", "AIN16 2传感器9低", _
                                     "AIN16 2传感器10开路", "AIN16 2传感器10高", "AIN16 2传感器10低", "AIN16 2传感器K1开路", "AIN16 2传感器K1高", "AIN16 2传感器K1低", "AIN16 2传感器K2开路", "AIN16 2传感器K2高", "AIN16 2传感器K2低", _
                                     "BAC150CAN通信失败", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' Traditional Chinese alarms in the same 320 positions. The programmable sensor entries are
    ''' not contiguous: sensors 1 and 2 use 35 to 42 in groups of four, but sensor 3 sits at 226 to
    ''' 229. Its index cannot be derived as 35 + 4 × 2 = 43, which is a stop failure instead.
    ''' </summary>
    Public AlarmStr_TW() As String = {"緊急停機報警", "超速報警", "欠速報警", "速度信號丟失", "發電過頻", "發電欠頻", "發電過壓", "發電欠壓", "起動失敗報警", "發電過流", "電流不平衡", "接地故障", "逆功率報警", "過功率報警", "失磁故障", "ECU通信失敗", "ECU報警", "溫度高輸入報警", "油壓低輸入報警", "保留", "保留", "保留", "保留", _
                                      "溫度傳感器開路", "發動機溫度高", "發動機溫度低", "溫度傳感器錯誤", "油壓傳感器開路", "油壓高", "油壓低", "油壓傳感器錯誤", "燃油位傳感器開路", "燃油位高", "燃油位低", "燃油位傳感器錯誤", _
                                      "可編程傳感器1開路", "可編程傳感器1高", "可編程傳感器1低", "可編程傳感器1錯誤", "可編程傳感器2開路", "可編程傳感器2高", "可編程傳感器2低", "可編程傳感器2錯誤", _
                                      "停機失敗", "充電失敗", "電池過壓", "電池欠壓", "同步失敗", "保留", "保留", "保留", "電壓不同步", "頻率不同步", "相位不同步", "市電開關報警", "發電開關報警", "市電合閘失敗", "發電合閘失敗", "市電分閘失敗", "發電分閘失敗", "市電過頻", "市電欠頻", _
                                      "市電過壓", "市電欠壓", "保留", "保留", "保留", "保留", "維護1時間到", "維護2時間到", "維護3時間到", "水位低報警", "爆震報警", "燃氣泄漏報警", "發電逆相序", "發電缺相", "保留", "保留", "保留", "開關轉換失敗", _
                                      "開關量輸入口1", "開關量輸入口2", "開關量輸入口3", "開關量輸入口4", "開關量輸入口5", "開關量輸入口6", "開關量輸入口7", "開關量輸入口8", "開關量輸入口9", "開關量輸入口10", "開關量輸入口11", "開關量輸入口12", _
                                      "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", _
                                      "DIN16通信失敗", "DIN16輸入1", "DIN16輸入2", "DIN16輸入3", "DIN16輸入4", "DIN16輸入5", "DIN16輸入6", "DIN16輸入7", "DIN16輸入8", "DIN16輸入9", "DIN16輸入10", "DIN16輸入11", "DIN16輸入12", "DIN16輸入13", "DIN16輸入14", "DIN16輸入15", "DIN16輸入16", "DOUT16通信失敗", _
                                      "AIN24 1通信失敗", "AIN24 1缸溫高", "AIN24 1排溫高", "AIN24 1缸溫差大", _
                                      "AIN24 1傳感器15開路", "AIN24 1傳感器15高", "AIN24 1傳感器15低", "AIN24 1傳感器16開路", "AIN24 1傳感器16高", "AIN24 1傳感器16低", "AIN24 1傳感器17開路", "AIN24 1傳感器17高", "AIN24 1傳感器17低", _
                                      "AIN24 1傳感器18開路", "AIN24 1傳感器18高", "AIN24 1傳感器18低", "AIN24 1傳感器19開路", "AIN24 1傳感器19高", "AIN24 1傳感器19低", "AIN24 1傳感器20開路", "AIN24 1傳感器20高", "AIN24 1傳感器20低", _
                                      "AIN24 1傳感器21開路", "AIN24 1傳感器21高", "AIN24 1傳感器21低", "AIN24 1傳感器22開路", "AIN24 1傳感器22高", "AIN24 1傳感器22低", "AIN24 1傳感器23開路", "AIN24 1傳感器23高", "AIN24 1傳感器23低", _
                                      "AIN24 1傳感器24開路", "AIN24 1傳感器24高", "AIN24 1傳感器24低", _
                                      "AIN24 2通信失敗", "AIN24 2缸溫高", "AIN24 2排溫高", "AIN24 2缸溫差大", _
                                      "AIN24 2傳感器15開路", "AIN24 2傳感器15高", "AIN24 2傳感器15低", "AIN24 2傳感器16開路", "AIN24 2傳感器16高", "AIN24 2傳感器16低", "AIN24 2傳感器17開路", "AIN24 2傳感器17高", "AIN24 2傳感器17低", _
                                      "AIN24 2傳感器18開路", "AIN24 2傳感器18高", "AIN24 2傳感器18低", "AIN24 2傳感器19開路", "AIN24 2傳感器19高", "AIN24 2傳感器19低", "AIN24 2傳感器20開路", "AIN24 2傳感器20高", "AIN24 2傳感器20低", _
                                      "AIN24 2傳感器21開路", "AIN24 2傳感器21高", "AIN24 2傳感器21低", "AIN24 2傳感器22開路", "AIN24 2傳感器22高", "AIN24 2傳感器22低", "AIN24 2傳感器23開路", "AIN24 2傳感器23高", "AIN24 2傳感器23低", _
                                      "AIN24 2傳感器24開路", "AIN24 2傳感器24高", "AIN24 2傳感器24低", _
                                      "功率因數低", "波形失真度高", "發電電壓不平衡", _
                                      "AIN8通信失敗", "AIN8傳感器1開路", "AIN8傳感器1高", "AIN8傳感器1低", "AIN8傳感器2開路", "AIN8傳感器2高", "AIN8傳感器2低", "AIN8傳感器3開路", "AIN8傳感器3高", "AIN8傳感器3低", "AIN8傳感器4開路", "AIN8傳感器4高", "AIN8傳感器4低", _
                                      "AIN8傳感器5開路", "AIN8傳感器5高", "AIN8傳感器5低", "AIN8傳感器6開路", "AIN8傳感器6高", "AIN8傳感器6低", "AIN8傳感器7開路", "AIN8傳感器7高", "AIN8傳感器7低", "AIN8傳感器8開路", "AIN8傳感器8高", "AIN8傳感器8低", _
                                      "可編程傳感器3開路", "可編程傳感器3高", "可編程傳感器3低", "可編程傳感器3錯誤", "燃料堵塞報警", "增壓溫度高報警", "燃油溫度高報警", "保留", "循環開機通信失敗", "保留", "保留", "SGE02-4G通信失敗", "保留", "保留", _
                                      "AIN16M02 1通信失敗", "AIN16 1傳感器1開路", "AIN16 1傳感器1高", "AIN16 1傳感器1低", "AIN16 1傳感器2開路", "AIN16 1傳感器2高", "AIN16 1傳感器2低", "AIN16 1傳感器3開路", "AIN16 1傳感器3高", "AIN16 1傳感器3低", _
                                      "AIN16 1傳感器4開路", "AIN16 1傳感器4高", "AIN16 1傳感器4低", "AIN16 1傳感器5開路", "AIN16 1傳感器5高", "AIN16 1傳感器5低", "AIN16 1傳感器6開路", "AIN16 1傳感器6高", "AIN16 1傳感器6低", _
                                      "AIN16 1傳感器7開路", "AIN16 1傳感器7高", "AIN16 1傳感器7低", "AIN16 1傳感器8開路", "AIN16 1傳感器8高", "AIN16 1傳感器8低", "AIN16 1傳感器9開路", "AIN16 1傳感器9高", "AIN16 1傳感器9低", _
                                      "AIN16 1傳感器10開路", "AIN16 1傳感器10高", "AIN16 1傳感器10低", "AIN16 1傳感器K1開路", "AIN16 1傳感器K1高", "AIN16 1傳感器K1低", "AIN16 1傳感器K2開路", "AIN16 1傳感器K2高", "AIN16 1傳感器K2低", _
                                      "AIN16M02 2通信失敗", "AIN16 2傳感器1開路", "AIN16 2傳感器1高", "AIN16 2傳感器1低", "AIN16 2傳感器2開路", "AIN16 2傳感器2高", "AIN16 2傳感器2低", "AIN16 2傳感器3開路", "AIN16 2傳感器3高", "AIN16 2傳感器3低", _
                                      "AIN16 2傳感器4開路", "AIN16 2傳感器4高", "AIN16 2傳感器4低", "AIN16 2傳感器5開路", "AIN16 2傳感器5高", "AIN16 2傳感器5低", "AIN16 2傳感器6開路", "AIN16 2傳感器6高", "AIN16 2傳感器6低", _
                                      "AIN16 2傳感器7開路", "AIN16 2傳感器7高", "AIN16 2傳感器7低", "AIN16 2傳感器8開路", "AIN16 2傳感器8高", "AIN16 2傳感器8低", "AIN16 2傳感器9開路", "AIN16 2傳感器9高", "AIN16 2傳感器9低", _
                                      "AIN16 2傳感器10開路", "AIN16 2傳感器10高", "AIN16 2傳感器10低", "AIN16 2傳感器K1開路", "AIN16 2傳感器K1高", "AIN16 2傳感器K1低", "AIN16 2傳感器K2開路", "AIN16 2傳感器K2高", "AIN16 2傳感器K2低", _
                                      "BAC150CAN通信失敗", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English alarms at the same positions. The last six slots, 314 to 319, are one communication
    ''' failure followed by five reserved placeholders. The array ends at 320 entries, so any code
    ''' above 319 has no text.
    ''' </summary>
    Public AlarmStr_E() As String = {"Emergency Stop", "Over Speed", "Under Speed", "Loss of Speed Signal", "Gen Over Frequency", "Gen Under Frequency", "Gen Over Voltage", "Gen Under Voltage", "Fail to Start", "Over Current", "Negative Seq Current", "Earth Fault", "Reverse Power", "Over Power", "Loss of Excition", "ECU Com Fail Alarm", "ECU Alarm", "Aux High Temp Alarm", "Aux Low OP Alarm", "Reserved", "Reserved", "Reserved", "Reserved", _
                                     "Temp Sensor Open", "Engine Temp High", "Engine Temp Low", "Temp Sensor Wrong", "OP Sensor Open", "OP High", "OP Low", "OP Sensor Wrong", "FL Sensor Open", "Fuel Level High", "Fuel Level Low", "FL Sensor Wrong", _
                                     "Flex. Sensor 1 Open", "Flex. Sensor 1 High", "Flex. Sensor 1 Low", "Flex. Sensor 1 Wrong", "Flex. Sensor 2 Open", "Flex. Sensor 2 High", "Flex. Sensor 2 Low", "Flex. Sensor 2 Wrong", _
                                     "Fail to Stop", "Charge Alt Fail", "Battery Over Voltage", "Battery Under Voltage", "Fail to Sync", "Reserved", "Reserved", "Reserved", "Volt ASynchrony", "Freq ASynchrony", "Phase ASynchrony", "Mains Breaker Alarm", "Gen Breaker Alarm", "Mains Close Failure", "Gen Close Failure", "Mains Open Failure", "Gen Open Failure", "Mains Over Freq", "Mains Under Freq", _
                                     "Mains Over Voltage", "Mains Under Voltage", "Reserved", "Reserved", "Reserved", "Reserved", "Maintenance 1 Due", "Maintenance 2 Due", "Maintenance 3 Due", "Low Coolant Level", "Detonation Alarm", "Gas Leak Alarm", "Gen Reverse Phase", "Gen Loss Of Phase", "Reserved", "Reserved", "Reserved", "Switch Fail", _
                                     "Digital Input 1", "Digital Input 2", "Digital Input 3", "Digital Input 4", "Digital Input 5", "Digital Input 6", "Digital Input 7", "Digital Input 8", "Digital Input 9", "Digital Input 10", "Digital Input 11", "Digital Input 12", _
                                     "PLC Function 1", "PLC Function 2", "PLC Function 3", "PLC Function 4", "PLC Function 5", "PLC Function 6", "PLC Function 7", "PLC Function 8", "PLC Function 9", "PLC Function 10", "PLC Function 11", "PLC Function 12", "PLC Function 13", "PLC Function 14", "PLC Function 15", "PLC Function 16", "PLC Function 17", "PLC Function 18", "PLC Function 19", "PLC Function 20", _
                                     "DIN16 Com Fail", "DIN16 Input 1", "DIN16 Input 2", "DIN16 Input 3", "DIN16 Input 4", "DIN16 Input 5", "DIN16 Input 6", "DIN16 Input 7", "DIN16 Input 8", "DIN16 Input 9", "DIN16 Input 10", "DIN16 Input 11", "DIN16 Input 12", "DIN16 Input 13", "DIN16 Input 14", "DIN16 Input 15", "DIN16 Input 16", "DOUT16 Com Fail", _
                                     "AIN24 1 Com Fail", "AIN24 1 Cyl Temp. High", "AIN24 1 ExhaustTempHigh", "AIN24 1 Cyl Temp. Diff", _
                                     "AIN24 1 Sensor 15 Open", "AIN24 1 Sensor 15 High", "AIN24 1 Sensor 15 Low", "AIN24 1 Sensor 16 Open", "AIN24 1 Sensor 16 High", "AIN24 1 Sensor 16 Low", "AIN24 1 Sensor 17 Open", "AIN24 1 Sensor 17 High", "AIN24 1 Sensor 17 Low", _
                                     "AIN24 1 Sensor 18 Open", "AIN24 1 Sensor 18 High", "AIN24 1 Sensor 18 Low", "AIN24 1 Sensor 19 Open", "AIN24 1 Sensor 19 High", "AIN24 1 Sensor 19 Low", "AIN24 1 Sensor 20 Open", "AIN24 1 Sensor 20 High", "AIN24 1 Sensor 20 Low", _
                                     "AIN24 1 Sensor 21 Open", "AIN24 1 Sensor 21 High", "AIN24 1 Sensor 21 Low", "AIN24 1 Sensor 22 Open", "AIN24 1 Sensor 22 High", "AIN24 1 Sensor 22 Low", "AIN24 1 Sensor 23 Open", "AIN24 1 Sensor 23 High", "AIN24 1 Sensor 23 Low", _
                                     "AIN24 1 Sensor 24 Open", "AIN24 1 Sensor 24 High", "AIN24 1 Sensor 24 Low", _
                                     "AIN24 2 Com Fail", "AIN24 2 Cyl Temp. High", "AIN24 2 ExhaustTempHigh", "AIN24 2 Cyl Temp. Diff", _
                                     "AIN24 2 Sensor 15 Open", "AIN24 2 Sensor 15 High", "AIN24 2 Sensor 15 Low", "AIN24 2 Sensor 16 Open", "AIN24 2 Sensor 16 High", "AIN24 2 Sensor 16 Low", "AIN24 2 Sensor 17 Open", "AIN24 2 Sensor 17 High", "AIN24 2 Sensor 17 Low", _
                                     "AIN24 2 Sensor 18 Open", "AIN24 2 Sensor 18 High", "AIN24 2 Sensor 18 Low", "AIN24 2 Sensor 19 Open", "AIN24 2 Sensor 19 High", "AIN24 2 Sensor 19 Low", "AIN24 2 Sensor 20 Open", "AIN24 2 Sensor 20 High", "AIN24 2 Sensor 20 Low", _
                                     "AIN24 2 Sensor 21 Open", "AIN24 2 Sensor 21 High", "AIN24 2 Sensor 21 Low", "AIN24 2 Sensor 22 Open", "AIN24 2 Sensor 22 High", "AIN24 2 Sensor 22 Low", "AIN24 2 Sensor 23 Open", "AIN24 2 Sensor 23 High", "AIN24 2 Sensor 23 Low", _
                                     "AIN24 2 Sensor 24 Open", "AIN24 2 Sensor 24 High", "AIN24 2 Sensor 24 Low", _
                                     "PF Low", "THD High", "Gen Volt Unbalance", _
                                     "AIN8 Com Fail", "AIN8 Sensor 1 Open", "AIN8 Sensor 1 High", "AIN8 Sensor 1 Low", "AIN8 Sensor 2 Open", "AIN8 Sensor 2 High", "AIN8 Sensor 2 Low", "AIN8 Sensor 3 Open", "AIN8 Sensor 3 High", "AIN8 Sensor 3 Low", "AIN8 Sensor 4 Open", "AIN8 Sensor 4 High", "AIN8 Sensor 4 Low", _
                                     "AIN8 Sensor 5 Open", "AIN8 Sensor 5 High", "AIN8 Sensor 5 Low", "AIN8 Sensor 6 Open", "AIN8 Sensor 6 High", "AIN8 Sensor 6 Low", "AIN8 Sensor 7 Open", "AIN8 Sensor 7 High", "AIN8 Sensor 7 Low", "AIN8 Sensor 8 Open", "AIN8 Sensor 8 High", "AIN8 Sensor 8 Low", _
                                     "Flex. Sensor 3 Open", "Flex. Sensor 3 High", "Flex. Sensor 3 Low", "Flex. Sensor 3 Wrong", "Clogged Fuel Filter", "Boost Temp.", "Fuel Temp.", "Reserved", "Cycle Com Fail", "Reserved", "Reserved", "SGE02-4G Com Fail", "Reserved", "Reserved", _
                                     "AIN16M02 1 Com Fail", "AIN16 1 Sen 1 Open", "AIN16 1 Sen 1 High", "AIN16 1 Sen 1 Low", "AIN16 1 Sen 2 Open", "AIN16 1 Sen 2 High", "AIN16 1 Sen 2 Low", "AIN16 1 Sen 3 Open", "AIN16 1 Sen 3 High", "AIN16 1 Sen 3 Low", _
                                     "AIN16 1 Sen 4 Open", "AIN16 1 Sen 4 High", "AIN16 1 Sen 4 Low", "AIN16 1 Sen 5 Open", "AIN16 1 Sen 5 High", "AIN16 1 Sen 5 Low", "AIN16 1 Sen 6 Open", "AIN16 1 Sen 6 High", "AIN16 1 Sen 6 Low", _
                                     "AIN16 1 Sen 7 Open", "AIN16 1 Sen 7 High", "AIN16 1 Sen 7 Low", "AIN16 1 Sen 8 Open", "AIN16 1 Sen 8 High", "AIN16 1 Sen 8 Low", "AIN16 1 Sen 9 Open", "AIN16 1 Sen 9 High", "AIN16 1 Sen 9 Low", _
                                     "AIN16 1 Sen 10 Open", "AIN16 1 Sen 10 High", "AIN16 1 Sen 10 Low", "AIN16 1 Sen K1 Open", "AIN16 1 Sen K1 High", "AIN16 1 Sen K1 Low", "AIN16 1 Sen K2 Open", "AIN16 1 Sen K2 High", "AIN16 1 Sen K2 Low", _
                                     "AIN16M02 2 Com Fail", "AIN16 2 Sen 1 Open", "AIN16 2 Sen 1 High", "AIN16 2 Sen 1 Low", "AIN16 2 Sen 2 Open", "AIN16 2 Sen 2 High", "AIN16 2 Sen 2 Low", "AIN16 2 Sen 3 Open", "AIN16 2 Sen 3 High", "AIN16 2 Sen 3 Low", _
                                     "AIN16 2 Sen 4 Open", "AIN16 2 Sen 4 High", "AIN16 2 Sen 4 Low", "AIN16 2 Sen 5 Open", "AIN16 2 Sen 5 High", "AIN16 2 Sen 5 Low", "AIN16 2 Sen 6 Open", "AIN16 2 Sen 6 High", "AIN16 2 Sen 6 Low", _
                                     "AIN16 2 Sen 7 Open", "AIN16 2 Sen 7 High", "AIN16 2 Sen 7 Low", "AIN16 2 Sen 8 Open", "AIN16 2 Sen 8 High", "AIN16 2 Sen 8 Low", "AIN16 2 Sen 9 Open", "AIN16 2 Sen 9 High", "AIN16 2 Sen 9 Low", _
                                     "AIN16 2 Sen 10 Open", "AIN16 2 Sen 10 High", "AIN16 2 Sen 10 Low", "AIN16 2 Sen K1 Open", "AIN16 2 Sen K1 High", "AIN16 2 Sen K1 Low", "AIN16 2 Sen K2 Open", "AIN16 2 Sen K2 High", "AIN16 2 Sen K2 Low", _
                                     "BAC150CAN Com Fail", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Shutdown first: 0 shutdown, 1 warn, 2 none, with the first two swapped relative to Action.
    ''' Index 0 means shutdown here but warn in Action.
    ''' </summary>
    Public Action1_C() As String = {"报警停机", "警告", "无动作"}
    Public Action1_TW() As String = {"報警停機", "警告", "無動作"}
    Public Action1_E() As String = {"Shutdown", "Warn", "None"}

    ''' <summary>
    ''' Suction pump choices 0 to 2, with a colon after the code. They carry the same three meanings
    ''' as the first three SelfprimingPumpType entries, which add a fourth type at 3.
    ''' </summary>
    Public Pump_C() As String = {"0:未使用", "1:柴驱吸水泵", "2:电控吸水泵"}
    Public Pump_TW() As String = {"0:未使用", "1:柴驅吸水泵", "2:電控吸水泵"}
    Public Pump_E() As String = {"0:Not Used", "1:D-dri Suction Pump", "2:E-dri Suction Pump"}

End Module
