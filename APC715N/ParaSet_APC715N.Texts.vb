Partial Module ParaSet_APC715N
    ''' <summary>
    ''' Fixed display lists for the configuration screens. Each set comes as _C (Simplified
    ''' Chinese), _TW (Traditional Chinese) and _E (English), and Language also has _R (Russian).
    ''' One index selects the same item in every language of a set. An entry added, removed or moved
    ''' in one list must be mirrored at the same position in the others, or the languages will label
    ''' different items.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败!", "读取数据失败!", "写入数据失败!", "文件类型错误!", "打开文件时出错!", "提示", "警告", _
                                    "错误", "读取配置完成!", "模块配置写入完成!", "通讯故障!", "已连接", "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?", _
                                    "字符不存在,请选用其它字符!", "误差太大,不能写入!", " 警 告 报 警 ", " 停 机 报 警 ", " 跳 闸 报 警 ", _
                                    "关于", "同样的设置已经存在输入口", "确认将配置写入模块?非专业人员请勿操作!", "清除历史记录失败!", "清除历史记录成功", "读取配置数据错误", _
                                    "初始化配置文件不存在,请与厂家联系!", "修改", "的默认配置后再重新起动!", "初始化错误", "保存", "文件保存成功!", _
                                    "文件不存在", "缺少字库文件,请与厂家联系!", "保存历史记录成功", "没有要保存的内容", "此次操作将新建模块,你确信这样做吗?", "密码输入不一致!", _
                                    "密码错误或无权操作!", "跳闸不停机!", "字库不正确,请与厂家联系!", "确定要取消?", "读历史记录成功", "读历史记录失败", _
                                    "开停机事件", "停机报警", "跳闸停机报警", "网络检测失败!", "跳闸不停机报警", "输入显示内容,如：温", _
                                    "输入站点信息,如：北城区2号机组.", "你确信退出吗?", "输入传感器名称,如：温度传感器2", "已经打开此程序!", "打印完毕!", "打印发生错误!", _
                                    "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替", "输入显示内容,如：维护时间到", "输入输出备注,如：预热控制", "请选择正确的控制器型号", "仅当端口通过USB连接时可用", "该型号控制器的测试软件尚未上传,请通知厂商添加!", _
                                    "您的版本号有误，请通知厂商!", "当前版本：V", "最新版本：", "您确定要更新吗?", "故 障 怠 速", "散 热 停 机", _
                                    "当前配置模块与连接的模块型号不符，请选择正确的型号！", "故障怠速报警", "散热停机报警", "文件错误,请与厂家联系", "该型号控制器的测试软件尚未上传,请通知厂商添加!", "网络连接超时!", _
                                    "输入显示内容,如：维护时间到", "通讯已连接，是否读取配置?", "同样的设置已经存在扩展输入口", "注意, 在1.5版本下位机中42,43,44选项为保留项", "单位", "确定删除吗?", _
                                    "输入控制器描述", "写字库失败", "字库超限,是否清空字库?清空字库后需要写重新配置和语言包(如果已写语言包)", "清空字库失败", "清空字库成功", "是否恢复字库?", _
                                    "是否恢复到标准字库? 将清空新增加的字!清空字库后需要重新写配置和语言包(如果已写语言包)", "恢复成功", "恢复失败", "上位机版本低,请使用最新版本上位机!", "字库不正确,是否重写字库?"}
    ''' <summary>
    ''' Traditional Chinese messages with the same 89 positions as info_Text_C. Some source lines
    ''' here hold more entries than the matching lines of the other two lists, so compare by index,
    ''' not by line.
    ''' </summary>
    Public info_Text_TW() As String = {"通訊失敗!", "讀取數據失敗!", "寫入數據失敗!", "文件類型錯誤!", "打開文件時出錯!", "提示", "警告", _
                                    "錯誤", "讀取配置完成!", "模塊配置寫入完成!", "通訊故障!", "已連接", "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?", "字符不存在,請選用其它字符!", "誤差太大,不能寫入!", " 警 告 報 警 ", " 停 機 報 警 ", " 跳 閘 報 警 ", _
                                    "關于", "同樣的設置已經存在輸入口", "確認將配置寫入模塊?非專業人員請勿操作!", "清除歷史記錄失敗!", "清除歷史記錄成功", "讀取配置數據錯誤", _
                                    "初始化配置文件不存在,請與廠家聯繫!", "修改", "的默認配置後再重新起動!", "初始化錯誤", "保存", "文件保存成功!", _
                                    "文件不存在", "缺少字庫文件,請與廠家聯繫!", "保存歷史記錄成功", "沒有要保存的內容", "此次操作將新建模塊,你確信這樣做嗎?", "密碼輸入不一致!", _
                                    "密碼錯誤或無權操作!", "跳閘不停機!", "字庫不正確,請與廠家聯繫!", "確定要取消?", "讀歷史記錄成功", "讀歷史記錄失敗", _
                                    "開停機事件", "停機報警", "跳閘停機報警", "網絡檢測失敗!", "跳閘不停機報警", "輸入顯示內容,如：溫", _
                                    "輸入站點信息,如：北城區2號機組.", "你確信退出嗎?", "輸入傳感器名稱,如：溫度傳感器2", "已經打開此程序!", "打印完畢!", "打印發生錯誤!", _
                                    "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替", "輸入顯示內容,如：維護時間到", "輸入輸出備注,如：預熱控制", "請選擇正確的控制器型號", "僅當端口通過USB連接時可用", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", _
                                    "您的版本號有誤，請通知廠商!", "當前版本：V", "最新版本：", "您確定要更新嗎?", "故 障 怠 速", "散 熱 停 機", _
                                    "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！", "故障怠速報警", "散熱停機報警", "文件錯誤,請與廠家聯繫", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "網絡連接超時!", _
                                    "輸入顯示內容,如：維護時間到", "通訊已連接，是否讀取配置?", "同樣的設置已經存在擴展輸入口", "注意, 在1.5版本下位機中42,43,44選項為保留項", "單位", "確定刪除嗎?", _
                                    "輸入控制器描述", "寫字庫失敗", "字庫超限,是否清空字庫?清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "清空字庫失敗", "清空字庫成功", "是否恢復字庫?", _
                                    "是否恢復到標準字庫? 將清空新增加的字!清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "恢復成功", "恢復失敗", "上位機版本低,請使用最新版本上位機!", "字庫不正確,是否重寫字庫?"}
    ''' <summary>
    ''' English messages with the same 89 positions. Indices 19 and 74 end in a colon, leaving room
    ''' for the text that follows them.
    ''' </summary>
    Public info_Text_E() As String = {"Communication fail!", "Read data fail!", "Download data fail!", "Document type error!", "Open error!", "Info", "Warn", _
                                    "Error", "Reads completely!", "Writes completely!", "COM Err!", "COM OK", "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?", _
                                    "Character does NOT exist, please choose other characters!", "The data is out of range!", " WARNING ", " SHUTDOWN ", " TRIP ", "About", _
                                    "The options already exist input:", "Are you sure to write the config in the module? Only professional personnel!", "Clear eventlog failed!", "Clear eventlog completely!", "Read config data fail!", _
                                    "The config docunment does not exist,please contact the manufacturer!", "After modify", "Default config restart!", "Initialize error!", "Save", "Save completely!", _
                                    "The document does not exist!", "The word stock document does not exist,please contact the manufacturer!", "Save eventlog completely", "Nothing to save", "This operation will create new file. Are you sure to do like this?", "The two passwords you entered did not match!", _
                                    "Incorrect password or you do not have permission to operate!", "Trip!", "The word stock document is incorrect,please contact the manufacturer!", "Are you sure to cancel?", "Read eventlog completely.", "Read eventlog Fail!", _
                                    "Start or Stop", "Shutdown", "Trip and Stop", "Network is failed!", "Trip ", "Enter remarks(e.g.High Temperature Warn).", _
                                    "Enter description (e.g. North Urban Area; Genset 2.", "Are you sure to exit?", "Enter the sensor name(e.g. Temperature Sensor 2).", "This application has been opened!", "Print completely!", "Print fail!", _
                                    "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.", "Enter display strings. (e.g. Maintenance Due).", "Enter output remarks.(e.g. Preheat Control)", "Please select the suitable model", "This port is available only when connect via the USB!", "The module's test software has not been upload yet.Please inform the manufacturer to add!", _
                                    "Wrong version! Please inform the manufacturer!", "Current Version:V", "Latest Version:", "Are you sure to update?", "Fault Idle", "Trip and Stop", _
                                    "Wrong module type! Please select the right one!", "Fault Idle", "Trip and Stop", "File error,please contact the manufacturer", "The module's test software has not been upload yet.", "Network Timeout", _
                                    "Enter remarks(e.g.Maintenance Due).", "Communication has been connected.Read the configuration or not?", "The options already exist expansion input:", "Attention! Item 42,43,44 in Version 1.5 are reserved.", "Unit", "Confirmed to delete?", _
                                    "Input display string", "Write fonts failed", "Font library is out of limit,whether to empty?After clearing,you need to write the config and language package again(if has been written)", "Clear Font library failed", "Clear Font library OK", "Restore the character database or not?", _
                                    "Restore the standard character database or not? New character will be clear!After clearing,you need to write the config and language package again(if has been written)", "Restore OK", "Restore failed", "iGMP6 version is low,please use the latest version!", "Font library is incorrect,whether to rewrite?"}

    ''' <summary>
    ''' Operating modes: 0 stop, 1 manual, 2 auto.
    ''' </summary>
    Public SDModule_C() As String = {"停机模式", "手动模式", "自动模式"}
    ''' <summary>
    ''' Traditional Chinese copy of the three modes. Output_C uses the same order (stop, manual,
    ''' auto) at 230, 231 and 233, with 232 reserved in between. So the output number is 230 plus
    ''' this index only for stop and manual: auto is 2 here, and 230 + 2 = 232 is the reserved slot.
    ''' </summary>
    Public SDModule_TW() As String = {"停機模式", "手動模式", "自動模式"}
    ''' <summary>
    ''' English copy. AdjustSpeedMode orders its modes differently, with 0 auto and 1 manual. The
    ''' value 1 means manual in both lists, but auto is 2 here and 0 there, so a mode index cannot
    ''' be passed from one list to the other.
    ''' </summary>
    Public SDModule_E() As String = {"Stop Mode", "Manual Mode", "Auto Mode"}

    ''' <summary>
    ''' Language choices: 0 Simplified Chinese, 1 English, 2 other, 3 Russian.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "英文", "其他", "俄文"}
    ''' <summary>
    ''' Traditional copy of the four choices. It differs from Language_C only at index 0 (簡體 for
    ''' 简体); entries 1 to 3 use the same characters in both Chinese lists.
    ''' </summary>
    Public Language_TW() As String = {"簡體中文", "英文", "其他", "俄文"}
    ''' <summary>
    ''' Russian labels for the same four choices at the same positions. No other set in this module
    ''' has an _R list.
    ''' </summary>
    Public Language_R() As String = {"Китайский", "Английский", "Другой", "Русский"}
    ''' <summary>
    ''' English copy. All four language lists have exactly four entries, so 0 to 3 is valid in each,
    ''' and any index of 4 or above is out of range in every one of them.
    ''' </summary>
    Public Language_E() As String = {"Chinese", "English", "Other", "Russian"}


    ''' <summary>
    ''' Serial baud rates and CAN bit rates read the same in every language, so each has one list.
    ''' The three stop-bit lists are identical copies kept for the naming pattern.
    ''' </summary>
    Public Bit_C() As String = {"2400bps", "4800bps", "9600bps", "19200bps"}
    ''' <summary>
    ''' CAN bit rates 0 to 2: 150, 250 and 500 kbps. Bit_C above doubles at each step, giving 2400
    ''' times 2 to the power of the index (index 2 is 9600bps, index 3 is 19200bps). These CAN rates
    ''' follow no such rule, and index 3, valid in Bit_C, is out of range here.
    ''' </summary>
    Public CANBit_C() As String = {"150kbps", "250kbps", "500kbps"}
    ''' <summary>
    ''' The text is always one more than the index: 0 shows "1" and 1 shows "2". A stop-bit count
    ''' read from this list is therefore the index plus one, not the index itself.
    ''' </summary>
    Public StopBit_C() As String = {"1", "2"}
    ''' <summary>
    ''' Traditional copy, equal to StopBit_C text for text, since the digits need no translation.
    ''' </summary>
    Public StopBit_TW() As String = {"1", "2"}
    ''' <summary>
    ''' English copy with the same two digits, so the stop-bit count shown does not depend on the
    ''' language.
    ''' </summary>
    Public StopBit_E() As String = {"1", "2"}
    ''' <summary>
    ''' Parity: 0 none, 1 odd, 2 even. The Traditional list uses the same text as the Simplified
    ''' one.
    ''' </summary>
    Public JYBit_C() As String = {"无校验", "奇校验", "偶校验"}
    ''' <summary>
    ''' Traditional copy whose texts are character for character those of JYBit_C, so both Chinese
    ''' lists show the same parity name for each index.
    ''' </summary>
    Public JYBit_TW() As String = {"无校验", "奇校验", "偶校验"}
    ''' <summary>
    ''' English parity names. Each serial list has its own numbering: index 2 means even parity here
    ''' and 9600bps in Bit_C, and it is out of range in StopBit, whose last index is 1.
    ''' </summary>
    Public JYBit_E() As String = {"None Parity", "Odd Parity", "Even Parity"}

    ''' <summary>
    ''' 0 shows every unit, 1 only the common ones.
    ''' </summary>
    Public Unit_C() As String = {"全部显示", "只显示常用单位"}
    ''' <summary>
    ''' Traditional copy of the two unit display choices. With two entries, the only valid values
    ''' are 0 and 1.
    ''' </summary>
    Public Unit_TW() As String = {"全部顯示", "只顯示常用單位"}
    ''' <summary>
    ''' English copy; "Display Common Unit" at 1 is the narrower of the two choices.
    ''' </summary>
    Public Unit_E() As String = {"Display All", "Display Common Unit"}

    ''' <summary>
    ''' 0 local module, 1 remote module.
    ''' </summary>
    Public ModuleType_C() As String = {"本地模块", "远程模块"}
    ''' <summary>
    ''' Traditional copy: 0 本地模塊 (local), 1 遠程模塊 (remote), and no other entries.
    ''' </summary>
    Public ModuleType_TW() As String = {"本地模塊", "遠程模塊"}
    ''' <summary>
    ''' English copy. This local/remote choice has its own two-entry numbering. The remote start
    ''' state and cause lists further down have three and five entries and number their items
    ''' separately.
    ''' </summary>
    Public ModuleType_E() As String = {"Local Module", "Remote Module"}

    ''' <summary>
    ''' Engine types, 40 entries 0 to 39. The number before the colon equals the position. The
    ''' reserved numbers (4 to 6, 18, 19, 22 to 25, 28) keep later numbers in place, so a new type
    ''' goes into a reserved slot or at the end.
    ''' </summary>
    Public EngineType_C() As String = {"0:非电喷机组       ", "1:通用电喷机组     ", "2:通用TIER4机组", "3:CUMMINS-CM850", "4:保留", _
                                        "5:保留", "6:保留", "7:CUMMINS-CM570", "8:CUMMINS-PCC13XX", "9:CUMMINS-QSZ13", "10:EDC16", _
                                        "11:PERKINS-1100", "12:SDEC-E-T4", "13:SDEC-H-D-T4", "14:VOLVO", "15:VOLVO-EMS2", _
                                        "16:VOLVO-EMS2b", "17:VOLVO-EDC4", "18:保留", "19:保留", "20:SCANIA-S8", "21:SCANIA-KW2000", "22:保留", "23:保留", "24:保留", "25:保留", "26:MTU-ADEC", "27:MTU-ADEC-SAM", "28:保留", _
                                        "29:GTSC1-TIER4", "30:NEW-WIND", "31:YANMAR", "32:BOSCH", "33:YUCHAI-LMB", _
                                        "34:GTSC1", "35:KOHLER", "36:YUCHAI     ", "37:DEUTZ", "38:CUMMINS-CM2880", "39:GTSC1-PLUS"}
    ''' <summary>
    ''' Traditional copy. Only entries 0 to 2 are translated; from 3 to 39, reserved slots included,
    ''' every entry is the same text as in EngineType_C. Entries 0, 1 and 36 carry trailing spaces
    ''' in both Chinese lists. A lookup by text must include those spaces, while a lookup by index
    ''' does not depend on them.
    ''' </summary>
    Public EngineType_TW() As String = {"0:非電噴機組       ", "1:通用電噴機組     ", "2:通用TIER4機組", "3:CUMMINS-CM850", "4:保留", _
                                        "5:保留", "6:保留", "7:CUMMINS-CM570", "8:CUMMINS-PCC13XX", "9:CUMMINS-QSZ13", "10:EDC16", _
                                        "11:PERKINS-1100", "12:SDEC-E-T4", "13:SDEC-H-D-T4", "14:VOLVO", "15:VOLVO-EMS2", _
                                        "16:VOLVO-EMS2b", "17:VOLVO-EDC4", "18:保留", "19:保留", "20:SCANIA-S8", "21:SCANIA-KW2000", "22:保留", "23:保留", "24:保留", "25:保留", "26:MTU-ADEC", "27:MTU-ADEC-SAM", "28:保留", _
                                        "29:GTSC1-TIER4", "30:NEW-WIND", "31:YANMAR", "32:BOSCH", "33:YUCHAI-LMB", _
                                        "34:GTSC1", "35:KOHLER", "36:YUCHAI     ", "37:DEUTZ", "38:CUMMINS-CM2880", "39:GTSC1-PLUS"}
    ''' <summary>
    ''' English copy with the same 40 positions; reserved slots read "Reserved". Entries 0, 1 and 36
    ''' have no trailing spaces here, so "36:YUCHAI" differs as text from the Chinese "36:YUCHAI
    ''' ", although both stand for 36. The number before the colon gives the index, so "26:MTU-ADEC"
    ''' is 26. Ten slots are reserved, which leaves 30 named types.
    ''' </summary>
    Public EngineType_E() As String = {"0:Non-ECU", "1:General ECU", "2:General TIER4", "3:CUMMINS-CM850", "4:Reserved", _
                                        "5:Reserved", "6:Reserved", "7:CUMMINS-CM570", "8:CUMMINS-PCC13XX", "9:CUMMINS-QSZ13", "10:EDC16", _
                                        "11:PERKINS-1100", "12:SDEC-E-T4", "13:SDEC-H-D-T4", "14:VOLVO", "15:VOLVO-EMS2", _
                                        "16:VOLVO-EMS2b", "17:VOLVO-EDC4", "18:Reserved", "19:Reserved", "20:SCANIA-S8", "21:SCANIA-KW2000", "22:Reserved", "23:Reserved", "24:Reserved", "25:Reserved", "26:MTU-ADEC", "27:MTU-ADEC-SAM", "28:Reserved", _
            "29:GTSC1-TIER4", "30:NEW-WIND", "31:YANMAR", "32:BOSCH", "33:YUCHAI-LMB", _
                                        "34:GTSC1", "35:KOHLER", "36:YUCHAI", "37:DEUTZ", "38:CUMMINS-CM2880", "39:GTSC1-PLUS"}
    ''' <summary>
    ''' Self-priming pump types 0 to 3; the digit at the start of each text equals the index. Pump
    ''' below holds the first three of these in the same order but has no entry 3.
    ''' </summary>
    Public SelfprimingPumpType_C() As String = {"0 未使用", "1 柴驱吸水泵", "2 电控吸水泵", "3 无离合器电控吸水泵"}
    ''' <summary>
    ''' Traditional copy of the four pump types. These texts put a space after the leading digit ("0
    ''' 未使用"), while Pump_TW uses a colon ("0:未使用"). Entries with the same index therefore differ as
    ''' text between the two lists.
    ''' </summary>
    Public SelfprimingPumpType_TW() As String = {"0 未使用", "1 柴驅吸水泵", "2 電控吸水泵", "3 無離合器電控吸水泵"}
    ''' <summary>
    ''' English copy. Pump_E shortens the first three names ("D-dri", "E-dri") but keeps their
    ''' order, so indices 0 to 2 name the same pump in both lists.
    ''' </summary>
    Public SelfprimingPumpType_E() As String = {"0 Not Used", "1 D-driven Suction Pump", "2 E-driven Suction Pump", "3 No Clutch E-Pump"}

    ''' <summary>
    ''' 0 disabled, 1 enabled, 2 enabled only while speed is adjusted automatically. The order is
    ''' the reverse of PressEnable, where 0 means enabled.
    ''' </summary>
    Public UloadIdleRunEnable_C() As String = {"不使能", "使能", "仅自动调速时使能"}
    ''' <summary>
    ''' Traditional copy. Entries 0 and 1 use the same characters as UloadIdleRunEnable_C; only
    ''' entry 2 is written differently (僅自動調速 for 仅自动调速).
    ''' </summary>
    Public UloadIdleRunEnable_TW() As String = {"不使能", "使能", "僅自動調速時使能"}
    ''' <summary>
    ''' English copy. An example of the reversed order: a stored 1 reads "Enable" here but "Disable"
    ''' in PressEnable_E. A stored 2 exists only here, since PressEnable has just two entries.
    ''' </summary>
    Public UloadIdleRunEnable_E() As String = {"Disable", "Enable", "Enable Only Auto Adjust Speed"}

    ''' <summary>
    ''' Action for a sensor or alarm: 0 warn, 1 shutdown, 2 none. Action1 holds the same three words
    ''' with 0 and 1 swapped, and Action_Commun has only warn and none. So index 1 means shutdown
    ''' here, warn in Action1 and none in Action_Commun. An index must be shown with the same list
    ''' it was chosen from.
    ''' </summary>
    Public Action_C() As String = {"警告", "报警停机", "无动作"}
    ''' <summary>
    ''' Traditional copy. SensorAction_TW holds these same three texts in the same order, so a value
    ''' chosen from either list reads as the same word in the other.
    ''' </summary>
    Public Action_TW() As String = {"警告", "報警停機", "無動作"}
    ''' <summary>
    ''' English copy. ActionIN_E and InputAT_E agree with this list at 0 (Warn) and 1 (Shutdown) and
    ''' differ from 2 on. Action_Commun_E agrees with it only at 0, and Action1_E only at 2 (None).
    ''' </summary>
    Public Action_E() As String = {"Warn", "Shutdown", "None"}

    ''' <summary>
    ''' Only two choices: 0 warn, 1 none. There is no shutdown here, so index 2 from Action is out
    ''' of range for this list.
    ''' </summary>
    Public Action_Commun_C() As String = {"警告", "无动作"}
    ''' <summary>
    ''' Traditional copy with two entries, so only 0 and 1 are valid.
    ''' </summary>
    Public Action_Commun_TW() As String = {"警告", "無動作"}
    ''' <summary>
    ''' English copy. To move a value from Action to this list, 0 (warn) stays 0 and 2 (none)
    ''' becomes 1. Action's 1 (shutdown) has no counterpart here.
    ''' </summary>
    Public Action_Commun_E() As String = {"Warn", "None"}

    ''' <summary>
    ''' 0 enabled, 1 disabled, the opposite order to UloadIdleRunEnable.
    ''' </summary>
    Public PressEnable_C() As String = {"使能", "不使能"}
    ''' <summary>
    ''' Traditional copy, holding the same two texts as PressEnable_C.
    ''' </summary>
    Public PressEnable_TW() As String = {"使能", "不使能"}
    ''' <summary>
    ''' English copy. Mapped to UloadIdleRunEnable, 0 here (enable) is 1 there and 1 here (disable)
    ''' is 0 there. That list's 2 (enabled only during automatic speed adjustment) has no entry
    ''' here.
    ''' </summary>
    Public PressEnable_E() As String = {"Enable", "Disable"}

    ''' <summary>
    ''' Input actions, five entries: 0 warn, 1 shutdown, 2 cooling shutdown (trip), 3 fault idle, 4
    ''' indication. InputAT holds a three-entry subset in which indication moves to 2. So index 2
    ''' means cooling shutdown here and indication in InputAT.
    ''' </summary>
    Public ActionIN_C() As String = {"警告", "报警停机", "散热停机", "故障怠速", "指示"}
    ''' <summary>
    ''' Traditional copy with the same five positions. Entries 0 (warn) and 1 (shutdown) sit at the
    ''' same indices as in Action, so those two values read alike in both lists. Index 2, however,
    ''' is none in Action but cooling shutdown here.
    ''' </summary>
    Public ActionIN_TW() As String = {"警告", "報警停機", "散熱停機", "故障怠速", "指示"}
    ''' <summary>
    ''' English copy. Mapped to InputAT, 0 and 1 keep their index and 4 (indication) becomes 2,
    ''' while 2 (cooling shutdown) and 3 (fault idle) have no InputAT entry. The English text calls
    ''' the cooling shutdown "Trip Shutdown", matching the "TRIP" wording of CoolShutdown_E.
    ''' </summary>
    Public ActionIN_E() As String = {"Warn", "Shutdown", "Trip Shutdown", "Fault Idle", "Indication"}

    ''' <summary>
    ''' Input functions 00 to 53, 54 entries; the two-digit number before the colon equals the
    ''' index. The reserved numbers 04, 23, 25 and 31 keep the later numbers in place. 16 to 18 are
    ''' the three water gun inputs, and 33 to 40 stand in for panel keys.
    ''' </summary>
    Public Input_C() As String = {"00:未使用", "01:用户自定义", "02:报警静音", "03:报警复位", "04:保留", _
                                 "05:灯测试", "06:面板按键禁止", "07:起动成功输入", "08:低速模式", "09:自动停机禁止", _
                                 "10:自动开机禁止", "11:定时开机禁止", "12:本地/远程控制配置", "13:带载状态输入", "14:带载禁止", "15:怠速/高速(记忆)", _
                                 "16:水枪输入口1", "17:水枪输入口2", "18:水枪输入口3", "19:手动带载输入", "20:水枪开关状态输入", "21:报警停机禁止", _
                                "22:仪表模式", "23:保留", "24:复位维护时间", "25:保留", "26:温度高停机输入", _
                                 "27:油压低停机输入", "28:远程开机(带载)", "29:远程开机(不带载)", "30:手动开机输入", "31:保留", "32:远程停机", _
                                 "33:模拟停机按键", "34:模拟手动按键", "35:模拟复位按键", "36:模拟自动按键", "37:模拟起动按键", "38:模拟调速按键", _
                                 "39:模拟升速按键", "40:模拟降速按键", "41:柴驱泵起动成功", "42:吸水泵压力到", "43:DPF手动再生", "44:DPF再生禁止", _
                                  "45:DPF再生测试模式", "46:手动模式输入", "47:自动模式输入", "48:应急模式输入", "49:恒压模式输入", "50:恒速模式输入", _
                                  "51:消防信号开机输入", "52:升速输入", "53:降速输入"}
    ''' <summary>
    ''' Traditional copy with the same 54 positions and two-digit prefixes as Input_C. The reserved
    ''' slots 04, 23, 25 and 31 read 保留 in both Chinese lists. Entries 46 to 50 are mode inputs
    ''' (manual, auto, emergency, constant pressure, constant speed). Entries 28 and 29 are remote
    ''' starts with and without load, in that order.
    ''' </summary>
    Public Input_TW() As String = {"00:未使用", "01:用戶自定義", "02:報警靜音", "03:報警複位", "04:保留", _
                                 "05:燈測試", "06:面板按鍵禁止", "07:起動成功輸入", "08:低速模式", "09:自動停機禁止", _
                                "10:自動開機禁止", "11:定時開機禁止", "12:本地/遠程控制配置", "13:帶載狀態輸入", "14:帶載禁止", "15:怠速/高速(記憶)", _
                                "16:水槍輸入口1", "17:水槍輸入口2", "18:水槍輸入口3", "19:手動帶載輸入", "20:水槍開關狀態輸入", "21:報警停機禁止", _
                                "22:儀錶模式", "23:保留", "24:複位維護時間", "25:保留", "26:溫度高停機輸入", _
                                 "27:油壓低停機輸入","28:遠程開機(帶載)", "29:遠程開機(不帶載)", "30:手動開機輸入", "31:保留", "32:遠程停機", _
                                  "33:模擬停機按鍵", "34:模擬手動按鍵", "35:模擬複位按鍵", "36:模擬自動按鍵", "37:模擬起動按鍵", "38:模擬調速按鍵", _
                                  "39:模擬升速按鍵","40:模擬降速按鍵", "41:柴驅泵起動成功", "42:吸水泵壓力到", "43:DPF手動再生", "44:DPF再生禁止", _
                                  "45:DPF再生測試模式","46:手動模式輸入", "47:自動模式輸入", "48:應急模式輸入", "49:恒壓模式輸入", "50:恒速模式輸入", _
                                  "51:消防信號開機輸入", "52:升速輸入", "53:降速輸入"}

    ''' <summary>
    ''' English input names with the same 54 positions. The source lines break at different points
    ''' from the Chinese lists, so compare by the number prefix.
    ''' </summary>
    Public Input_E() As String = {"00:Not Used", "01:User Configured", "02:Alarm Mute", "03:Alarm Reset", "04:Reserved ", _
                                    "05:Lamp Test", "06:Panel Lock", "07:Crank Success Input", _
                                     "08:Idle Speed Active", "09:Auto Stop Inhibit", "10:Auto Start Inhibit", _
                                     "11:ScheduledRunInhibit", "12:Local/Remote Control", "13:Loading Status", _
                                      "14:Load Inhibit", "15:Idle/High(Memory) ", "16:Watergun Input 1", "17:Watergun Input 2", "18:Watergun Input 3 ", _
                                     "19:Manual Load Input", "20:Watergun On/Off", "21:Alarm Stop Inhibit", _
                                    "22:Instrument Mode", "23:Reserved", "24:Reset Maintenance ", "25:Reserved", "26:High Temp Shutdown", _
                                     "27:Low OP Shutdown", "28:RemoteStart OnLoad", "29:RemoteStart OffLoad", "30:Manual Start Aux", "31:Reserved", _
                                     "32:Remote Stop", "33:Simulate Stop key", "34:Simulate Manual key", "35:Simulate Reset key", "36:Simulate Auto key", _
                                     "37:Simulate Start key", "38:Simulate AdjSpeed key", "39:Simulate Raise key", "40:Simulate Drop key", "41:D-dri Pump Start", "42:Press.to Suction", _
                                      "43:DPF Regen Force", "44:DPF Regen Inhibit", "45:DPF Test Mode", "46:Manu Mode Input", "47:Auto Mode Input", _
                                      "48:Emergency", "49:Const Pressure", "50:Const Speed", "51:FireFightStart", "52:Up Speed Input", "53:Down Speed Input"}
    ''' <summary>
    ''' 0 active when closed, 1 active when open.
    ''' </summary>
    Public InputAV_C() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' Traditional copy: 0 閉合有效 (close to activate), 1 斷開有效 (open to activate).
    ''' </summary>
    Public InputAV_TW() As String = {"閉合有效", "斷開有效"}
    ''' <summary>
    ''' English copy. OutputAV pairs its two states the other way round: 0 is "close to activate"
    ''' here but a normally open output there. A 0 copied between the two lists therefore changes
    ''' its contact sense.
    ''' </summary>
    Public InputAV_E() As String = {"Close to Activate", "Open to Activate"}

    ''' <summary>
    ''' 0 warn, 1 shutdown, 2 indication. Values 3 and 4 from ActionIN have no entry here.
    ''' </summary>
    Public InputAT_C() As String = {"警告", "报警停机", "指示"}
    ''' <summary>
    ''' Traditional copy of the three input actions. Entry 1, 報警停機, is the same text as index 1 of
    ''' ActionIN_TW and of Action_TW.
    ''' </summary>
    Public InputAT_TW() As String = {"警告", "報警停機", "指示"}
    ''' <summary>
    ''' English copy. "Indication" is at 2 here, at 4 in ActionIN_E and at 3 in
    ''' MaintainActionType_E, so the same action carries a different number in each list.
    ''' </summary>
    Public InputAT_E() As String = {"Warn", "Shutdown", "Indication"}

    ''' <summary>
    ''' When an input is checked: 0 after the safety delay, 1 from the start of cranking, 2 always,
    ''' 3 never. SensorRanage shares 0 to 2, but its index 3 means after load, not never.
    ''' </summary>
    Public InputRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效", "无效"}
    ''' <summary>
    ''' Traditional copy. Entries 0 to 2 are the same texts as SensorRanage_TW at the same
    ''' positions; only 3 differs (無效, never).
    ''' </summary>
    Public InputRanage_TW() As String = {"安全延時後有效", "起動開始有效", "一直有效", "無效"}
    ''' <summary>
    ''' English copy with one word per choice: 0 Safety, 1 Starting, 2 Always, 3 Never. "Never" is
    ''' the only text that SensorRanage_E does not share.
    ''' </summary>
    Public InputRanage_E() As String = {"Safety", "Starting", "Always", "Never"}

    ''' <summary>
    ''' The first three match InputRanage. Index 3 means after loading here, so a 3 copied from an
    ''' input setting would change meaning.
    ''' </summary>
    Public SensorRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效", "加载后"}
    ''' <summary>
    ''' Traditional copy, where 3 reads 加載後 (after load) and InputRanage_TW has 無效 in that place.
    ''' </summary>
    Public SensorRanage_TW() As String = {"安全延時後有效", "起動開始有效", "一直有效", "加載後"}
    ''' <summary>
    ''' English copy. Both lists of this pair have four entries, so 0 to 3 is the valid range for
    ''' each.
    ''' </summary>
    Public SensorRanage_E() As String = {"Safety", "Starting", "Always", "After Load"}

    ''' <summary>
    ''' 0 normally open, 1 normally closed.
    ''' </summary>
    Public OutputAV_C() As String = {"常开输出", "常闭输出"}
    ''' <summary>
    ''' Traditional copy: 0 常開輸出 (normally open), 1 常閉輸出 (normally closed).
    ''' </summary>
    Public OutputAV_TW() As String = {"常開輸出", "常閉輸出"}
    ''' <summary>
    ''' English copy. The abbreviations follow the same order as the Chinese, 0 N/O and then 1 N/C.
    ''' </summary>
    Public OutputAV_E() As String = {"Output(N/O)", "Output(N/C)"}

    ''' <summary>
    ''' 0 contact closed while the function is inactive, 1 closed while it is active.
    ''' </summary>
    Public OutputAndAV_C() As String = {"无效时闭合", "有效时闭合"}
    ''' <summary>
    ''' Traditional copy: 0 無效時閉合, 1 有效時閉合.
    ''' </summary>
    Public OutputAndAV_TW() As String = {"無效時閉合", "有效時閉合"}
    ''' <summary>
    ''' English copy, shortened to the state in which the contact closes: 0 "Deactivated", 1
    ''' "Active".
    ''' </summary>
    Public OutputAndAV_E() As String = {"Deactivated", "Active"}
    ''' <summary>
    ''' Output functions 000 to 299, 300 entries. The zero-padded three-digit number before the
    ''' colon equals the index, so text order and numeric order agree. Reserved slots keep the later
    ''' numbers fixed. A new function belongs in a reserved slot, because inserting one shifts every
    ''' index after it, and the prefix text would then no longer match the position.
    ''' </summary>
    Public Output_C() As String = {"000:未使用", "001:自定义时间段输出1", "002:自定义时间段输出2", "003:自定义时间段输出3", "004:自定义时间段输出4", "005:自定义时间段输出5", _
                            "006:自定义时间段输出6", "007:自定义组合输出1", "008:自定义组合输出2", "009:自定义组合输出3", "010:自定义组合输出4", "011:自定义组合输出5", _
                            "012:自定义组合输出6", "013:运行钥匙开关控制", "014:保留", "015:保留", "016:起动B继电器输出", "017:风门控制", _
                            "018:音响报警", "019:百叶窗控制", "020:燃油泵控制", "021:加热器控制", "022:冷却器控制", "023:预供燃油输出", _
                            "024:保留", "025:机油预润滑输出", "026:远程控制", "027:保留", "028:保留", "029:带载控制", _
                            "030:保留", "031:保留", "032:保留", "033:起动继电器输出", "034:燃油继电器输出", "035:怠速控制", _
                            "036:升速输出", "037:降速输出", "038:得电停机控制", "039:保留", "040:ECU停机", "041:ECU电源", _
                            "042:保留", "043:起动成功输出", "044:旁通控制输出", "045:保留", "046:保留", "047:起动电池切换", _
                            "048:公共报警", "049:公共散热停机", "050:公共停机报警", "051:公共故障怠速", "052:公共警告报警", "053:保留", _
                            "054:电池1电压过高", "055:电池1电压过低", "056:充电失败", "057:保留", "058:保留", "059:保留", _
                            "060:ECU警告报警", "061:ECU停机报警", "062:ECU通信失败", "063:保留", "064:保留", "065:再生状态灯输出", _
                            "066:再生禁止灯输出", "067:排气温度高灯输出", "068:驾驶员警告灯输出", "069:输入口1有效", "070:输入口2有效", "071:输入口3有效", _
                            "072:输入口4有效", "073:输入口5有效", "074:输入口6有效", "075:输入口7有效", "076:输入口8有效", "077:输入口9有效", _
                            "078:保留", "079:保留", "080:保留", "081:扩展输入1有效", "082:扩展输入2有效", "083:扩展输入3有效", _
                            "084:扩展输入4有效", "085:扩展输入5有效", "086:扩展输入6有效", "087:扩展输入7有效", "088:扩展输入8有效", _
                            "089:扩展输入9有效", "090:扩展输入10有效", "091:扩展输入11有效", "092:扩展输入12有效", "093:扩展输入13有效", "094:扩展输入14有效", _
                            "095:扩展输入15有效", "096:扩展输入16有效", "097:保留", "098:保留", "099:保留", "100:保留",
                            "101:电池2电压过高", "102:电池2电压过低", "103:紧急停机报警", "104:起动失败报警", "105:停机失败警告", "106:发动机欠速警告", "107:发动机欠速停机", "108:发动机超速警告",
                            "109:发动机超速停机", "110:保留", "111:发动机高温度警告", "112:发动机低温度警告", "113:发动机高温度停机", "114:保留", "115:发动机低油压警告", "116:发动机低油压停机", _
                            "117:保留", "118:保留", "119:编程传感器1高警告", "120:编程传感器1低警告", "121:编程传感器1高停机", "122:编程传感器1低停机", "123:编程传感器2高警告", "124:编程传感器2低警告", _
                            "125:编程传感器2高停机", "126:编程传感器2低停机", "127:编程传感器3高警告", "128:编程传感器3低警告", "129:编程传感器3高停机", "130:编程传感器3低停机", "131:编程传感器4高警告", "132:编程传感器4低警告", _
                            "133:编程传感器4高停机", "134:编程传感器4低停机", "135:编程传感器5高警告", "136:编程传感器5低警告", "137:编程传感器5高停机", "138:编程传感器5低停机", "139:编程传感器6高警告", "140:编程传感器6低警告", _
                            "141:编程传感器6高停机", "142:编程传感器6低停机", "143:编程传感器7高警告", "144:编程传感器7低警告", "145:编程传感器7高停机", "146:编程传感器7低停机", "147:编程传感器8高警告", "148:编程传感器8低警告", _
                            "149:编程传感器8高停机", "150:编程传感器8低停机", "151:编程传感器9高警告", "152:编程传感器9低警告", "153:编程传感器9高停机", "154:编程传感器9低停机", "155:编程传感器10高警告", "156:编程传感器10低警告", _
                            "157:编程传感器10高停机", "158:编程传感器10低停机", "159:保留", "160:保留", "161:超流量停机", "162:超流量警告", "163:保留", "164:保留", _
                            "165:保留", "166:保留", "167:保留", "168:保留", "169:保留", "170:保留", "171:保留", "172:保留", _
                            "173:保留", "174:保留", "175:保留", "176:保留", "177:保留", "178:AIN8 S1高停机", "179:AIN8 S1高警告", "180:AIN8 S1低停机", _
                            "181:AIN8 S1低警告", "182:AIN8 S2高停机", "183:AIN8 S2高警告", "184:AIN8 S2低停机", "185:AIN8 S2低警告", "186:AIN8 S3高停机", "187:AIN8 S3高警告", _
                            "188:AIN8 S3低停机", "189:AIN8 S3低警告", "190:AIN8 S4高停机", "191:AIN8 S4高警告", "192:AIN8 S4低停机", "193:AIN8 S4低警告", "194:AIN8 S5高停机", "195:AIN8 S5高警告", _
                            "196:AIN8 S5低停机", "197:AIN8 S5低警告", "198:AIN8 S6高停机", "199:AIN8 S6高警告", "200:AIN8 S6低停机", "201:AIN8 S6低警告", "202:AIN8 S7高停机", "203:AIN8 S7高警告", _
                            "204:AIN8 S7低停机", "205:AIN8 S7低警告", "206:AIN8 S8高停机", "207:AIN8 S8高警告", "208:AIN8 S8低停机", "209:AIN8 S8低警告", "210:保留", "211:保留", _
                            "212:保留", "213:保留", "214:保留", "215:保留", "216:保留", "217:保留", "218:保留", "219:保留", _
                            "220:保留", "221:保留", "222:保留", "223:保留", "224:保留", "225:保留", "226:保留", "227:保留", "228:保留", "229:保留", _
                            "230:系统在停机模式", "231:系统在手动模式", "232:保留", "233:系统在自动模式", "234:带载指示", "235:保留", "236:保留", "237:保留", "238:保留", "239:保留", _
                            "240:PLC Flag 1", "241:PLC Flag 2", "242:PLC Flag 3", "243:PLC Flag 4", "244:PLC Flag 5", "245:PLC Flag 6", "246:PLC Flag 7", "247:PLC Flag 8", "248:PLC Flag 9", "249:PLC Flag 10", "250:PLC Flag 11", "251:PLC Flag 12", _
                        "252:PLC Flag 13", "253:PLC Flag 14", "254:PLC Flag 15", "255:PLC Flag 16", "256:PLC Flag 17", "257:PLC Flag 18", "258:PLC Flag 19", "259:PLC Flag 20", "260:PLC Flag 21", _
                            "261:PLC Flag 22", "262:PLC Flag 23", "263:PLC Flag 24", "264:PLC Flag 25", "265:PLC Flag 26", "266:PLC Flag 27", "267:PLC Flag 28", "268:PLC Flag 29", "269:PLC Flag 30", _
                            "270:PLC Flag 31", "271:PLC Flag 32", "272:PLC Flag 33", "273:PLC Flag 34", "274:PLC Flag 35", "275:PLC Flag 36", "276:PLC Flag 37", "277:PLC Flag 38", _
                            "278:PLC Flag 39", "279:PLC Flag 40", "280:保留", "281:保留", "282:保留", "283:保留", "284:保留", _
                            "285:保留", "286:保留", "287:保留", "288:保留", "289:保留", "290:柴驱泵起动输出", "291:柴驱泵停机输出", _
                            "292:电控泵起动输出", "293:保留", "294:保留", "295:保留", "296:保留", "297:保留", "298:保留", "299:保留"}

    ''' <summary>
    ''' Traditional Chinese copy of Output_C. It has the same 300 positions, and each text carries
    ''' the same number prefix as its Chinese counterpart.
    ''' </summary>
    Public Output_TW() As String = {"000:未使用", "001:自定義時間段輸出1", "002:自定義時間段輸出2", "003:自定義時間段輸出3", "004:自定義時間段輸出4", "005:自定義時間段輸出5", _
                           "006:自定義時間段輸出6", "007:自定義組合輸出1", "008:自定義組合輸出2", "009:自定義組合輸出3", "010:自定義組合輸出4", "011:自定義組合輸出5", _
                            "012:自定義組合輸出6", "013:運行鑰匙開關控制", "014:保留", "015:保留", "016:起動B繼電器輸出", "017:風門控制", _
                            "018:音響報警", "019:百葉窗控制", "020:燃油泵控制", "021:加熱器控制", "022:冷卻器控制", "023:預供燃油輸出", _
                            "024:保留", "025:機油預潤滑輸出", "026:遠程控制", "027:保留", "028:保留", "029:帶載控制", _
                            "030:保留", "031:保留", "032:保留", "033:起動繼電器輸出", "034:燃油繼電器輸出", "035:怠速控制", _
                            "036:升速輸出", "037:降速輸出", "038:得電停機控制", "039:保留", "040:ECU停機", "041:ECU電源", _
                            "042:保留", "043:起動成功輸出", "044:旁通控制輸出", "045:保留", "046:保留", "047:起動電池切換", _
                            "048:公共報警", "049:公共散熱停機", "050:公共停機報警", "051:公共故障怠速", "052:公共警告報警", "053:保留", _
                            "054:電池1電壓過高", "055:電池1電壓過低", "056:充電失敗", "057:保留", "058:保留", "059:保留", _
                            "060:ECU警告報警", "061:ECU停機報警", "062:ECU通信失敗", "063:保留", "064:保留", "065:再生狀態燈輸出", _
                            "066:再生禁止燈輸出", "067:排氣溫度高燈輸出", "068:駕駛員警告燈輸出", "069:輸入口1有效", "070:輸入口2有效", "071:輸入口3有效", _
                            "072:輸入口4有效", "073:輸入口5有效", "074:輸入口6有效", "075:輸入口7有效", "076:輸入口8有效", "077:輸入口9有效", _
                            "078:保留", "079:保留", "080:保留", "081:擴展輸入1有效", "082:擴展輸入2有效", "083:擴展輸入3有效", _
                            "084:擴展輸入4有效", "085:擴展輸入5有效", "086:擴展輸入6有效", "087:擴展輸入7有效", "088:擴展輸入8有效", _
                             "089:擴展輸入9有效", "090:擴展輸入10有效", "091:擴展輸入11有效", "092:擴展輸入12有效", "093:擴展輸入13有效", "094:擴展輸入14有效", _
    "095:擴展輸入15有效", "096:擴展輸入16有效", "097:保留", "098:保留", "099:保留", "100:保留",
    "101:電池2電壓過高", "102:電池2電壓過低", "103:緊急停機報警", "104:起動失敗報警", "105:停機失敗警告", "106:發動機欠速警告", "107:發動機欠速停機", "108:發動機超速警告",
                          "109:發動機超速停機", "110:保留", "111:發動機高溫度警告", "112:發動機低溫度警告", "113:發動機高溫度停機", "114:保留", "115:發動機低油壓警告", "116:發動機低油壓停機", _
                          "117:保留", "118:保留", "119:編程傳感器1高警告", "120:編程傳感器1低警告", "121:編程傳感器1高停機", "122:編程傳感器1低停機", "123:編程傳感器2高警告", "124:編程傳感器2低警告", _
                          "125:編程傳感器2高停機", "126:編程傳感器2低停機", "127:編程傳感器3高警告", "128:編程傳感器3低警告", "129:編程傳感器3高停機", "130:編程傳感器3低停機", "131:編程傳感器4高警告", "132:編程傳感器4低警告", _
                          "133:編程傳感器4高停機", "134:編程傳感器4低停機", "135:編程傳感器5高警告", "136:編程傳感器5低警告", "137:編程傳感器5高停機", "138:編程傳感器5低停機", "139:編程傳感器6高警告", "140:編程傳感器6低警告", _
                          "141:編程傳感器6高停機", "142:編程傳感器6低停機", "143:編程傳感器7高警告", "144:編程傳感器7低警告", "145:編程傳感器7高停機", "146:編程傳感器7低停機", "147:編程傳感器8高警告", "148:編程傳感器8低警告", _
                            "149:編程傳感器8高停機", "150:編程傳感器8低停機", "151:編程傳感器9高警告", "152:編程傳感器9低警告", "153:編程傳感器9高停機", "154:編程傳感器9低停機", "155:編程傳感器10高警告", "156:編程傳感器10低警告", _
                            "157:編程傳感器10高停機", "158:編程傳感器10低停機", "159:保留", "160:保留", "161:超流量停機", "162:超流量警告", "163:保留", "164:保留", _
                            "165:保留", "166:保留", "167:保留", "168:保留", "169:保留", "170:保留", "171:保留", "172:保留", _
                            "173:保留", "174:保留", "175:保留", "176:保留", "177:保留", "178:AIN8 S1高停機", "179:AIN8 S1高警告", "180:AIN8 S1低停機", _
                            "181:AIN8 S1低警告", "182:AIN8 S2高停機", "183:AIN8 S2高警告", "184:AIN8 S2低停機", "185:AIN8 S2低警告", "186:AIN8 S3高停機", "187:AIN8 S3高警告", _
                            "188:AIN8 S3低停機", "189:AIN8 S3低警告", "190:AIN8 S4高停機", "191:AIN8 S4高警告", "192:AIN8 S4低停機", "193:AIN8 S4低警告", "194:AIN8 S5高停機", "195:AIN8 S5高警告", _
                            "196:AIN8 S5低停機", "197:AIN8 S5低警告", "198:AIN8 S6高停機", "199:AIN8 S6高警告", "200:AIN8 S6低停機", "201:AIN8 S6低警告", "202:AIN8 S7高停機", "203:AIN8 S7高警告", _
                            "204:AIN8 S7低停機", "205:AIN8 S7低警告", "206:AIN8 S8高停機", "207:AIN8 S8高警告", "208:AIN8 S8低停機", "209:AIN8 S8低警告", "210:保留", "211:保留", _
                            "212:保留", "213:保留", "214:保留", "215:保留", "216:保留", "217:保留", "218:保留", "219:保留", _
                            "220:保留", "221:保留", "222:保留", "223:保留", "224:保留", "225:保留", "226:保留", "227:保留", "228:保留", "229:保留", _
                            "230:系統在停機模式", "231:系統在手動模式", "232:保留", "233:系統在自動模式", "234:帶載指示", "235:保留", "236:保留", "237:保留", "238:保留", "239:保留", _
                            "240:PLC Flag 1", "241:PLC Flag 2", "242:PLC Flag 3", "243:PLC Flag 4", "244:PLC Flag 5", "245:PLC Flag 6", "246:PLC Flag 7", "247:PLC Flag 8", "248:PLC Flag 9", "249:PLC Flag 10", "250:PLC Flag 11", "251:PLC Flag 12", _
                            "252:PLC Flag 13", "253:PLC Flag 14", "254:PLC Flag 15", "255:PLC Flag 16", "256:PLC Flag 17", "257:PLC Flag 18", "258:PLC Flag 19", "259:PLC Flag 20", "260:PLC Flag 21", _
                            "261:PLC Flag 22", "262:PLC Flag 23", "263:PLC Flag 24", "264:PLC Flag 25", "265:PLC Flag 26", "266:PLC Flag 27", "267:PLC Flag 28", "268:PLC Flag 29", "269:PLC Flag 30", _
                            "270:PLC Flag 31", "271:PLC Flag 32", "272:PLC Flag 33", "273:PLC Flag 34", "274:PLC Flag 35", "275:PLC Flag 36", "276:PLC Flag 37", "277:PLC Flag 38", _
                            "278:PLC Flag 39", "279:PLC Flag 40", "280:保留", "281:保留", "282:保留", "283:保留", "284:保留", _
                            "285:保留", "286:保留", "287:保留", "288:保留", "289:保留", "290:柴驅泵起動輸出", "291:柴驅泵停機輸出", _
                            "292:電控泵起動輸出", "293:保留", "294:保留", "295:保留", "296:保留", "297:保留", "298:保留", "299:保留"}


    ''' <summary>
    ''' English copy of Output_C with the same 300 positions. The names are shortened to fit, but
    ''' the number prefix is what ties each entry to its index.
    ''' </summary>
    Public Output_E() As String = {"000:Not Used", "001:Custom Period 1", "002:Custom Period 2", "003:Custom Period 3", "004:Custom Period 4", "005:Custom Period 5", _
                            "006:Custom Period 6", "007:Custom Combined 1", "008:Custom Combined 2", "009:Custom Combined 3", "010:Custom Combined 4", "011:Custom Combined 5", _
                            "012:Custom Combined 6", "013:RunKeySwitchCtrl", "014:Reserved", "015:Reserved", "016:Crank B Relay", "017:Air Flap Control ", _
                            "018:Audible Alarm", "019:Louver Control", "020:Fuel Pump Control", "021:Heater Control", "022:Cooler Control", "023:Fuel Pre-supply", _
                            "024:Reserved", "025:Pre-lubricate", "026:Remote Control", "027:Reserved", "028:Reserved", "029:Load control", _
                            "030:Reserved", "031:Reserved", "032:Reserved", "033:Crank Relay", "034:Fuel Relay", "035:Idle Control", _
                            "036:Speed Raise Relay", "037:Speed Drop Relay", "038:Energise to Stop", "039:Reserved", "040:ECU Stop", "041:ECU Power Supply", _
                            "042:Reserved", "043:Crank Success", "044:BypassValve Control", "045:Reserved", "046:Reserved", "047:Start Battery Cycle", _
                            "048:Common Alarm", "049:Common Trip", "050:Common Shutdown ", "051:Common Fault Idle", "052:Common Warn Alarm", "053:Reserved", _
                            "054:Battery 1 High Volt", "055:Battery 1 Low Volt", "056:Charge Alt Fail", "057:Reserved", "058:Reserved", "059:Reserved", _
                            "060:ECU Warn", "061:ECU Shutdown", "062:ECU Com Fail", "063:Reserved", "064:Reserved", "065:Regen Status Lamp", _
                            "066:Regen InhibitLamp", "067:Exhaust HTempLamp", "068:Regen Ack Lamp", "069:Aux Input 1 Active", "070:Aux Input 2 Active", "071:Aux Input 3 Active", _
                            "072:Aux Input 4 Active", "073:Aux Input 5 Active", "074:Aux Input 6 Active", "075:Aux Input 7 Active", "076:Aux Input 8 Active", "077:Aux Input 9 Active", _
                            "078:Reserved", "079:Reserved", "080:Reserved", "081:Exp Input 1 Active", "082:Exp Input 2 Active", "083:Exp Input 3 Active", _
                            "084:Exp Input 4 Active", "085:Exp Input 5 Active", "086:Exp Input 6 Active", "087:Exp Input 7 Active", "088:Exp Input 8 Active", _
                            "089:Exp Input 9 Active", "090:Exp Input 10 Active", "091:Exp Input 11 Active", "092:Exp Input 12 Active", "093:Exp Input 13 Active", "094:Exp Input 14 Active", _
    "095:Exp Input 15 Active", "096:Exp Input 16 Active", "097:Reserved", "098:Reserved", "099:Reserved", "100:Reserved",
    "101:Battery 2 High Volt", "102:Battery 2 Low Volt", "103:Emergency Stop", "104:Fail to Start", "105:Fail to Stop", "106:Under Speed Warn", "107:UnderSpeedShutdown", "108:Over Speed Warn",
                          "109:OverSpeedShutdown", "110:Reserved", "111:Engine H Temp Warn", "112:Engine L Temp Warn", "113:Engine HT Shutdown", "114:Reserved", "115:Engine Low OP Warn", "116:Eng LOP Shutdown", _
                          "117:Reserved", "118:Reserved", "119:Config1 High Warn", "120:Config1 Low Warn", "121:Config1 High Shut", "122:Config1 Low Shut", "123:Config2 High Warn", "124:Config2 Low Warn", _
                          "125:Config2 High Shut", "126:Config2 Low Shut", "127:Config3 High Warn", "128:Config3 Low Warn", "129:Config3 High Shut", "130:Config3 Low Shut", "131:Config4 High Warn", "132:Config4 Low Warn", _
                          "133:Config4 High Shut", "134:Config4 Low Shut", "135:Config5 High Warn", "136:Config5 Low Warn", "137:Config5 High Shut", "138:Config5 Low Shut", "139:Config6 High Warn", "140:Config6 Low Warn", _
                          "141:Config6 High Shut", "142:Config6 Low Shut", "143:Config7 High Warn", "144:Config7 Low Warn", "145:Config7 High Shut", "146:Config7 Low Shut", "147:Config8 High Warn", "148:Config8 Low Warn", _
                            "149:Config8 High Shut", "150:Config8 Low Shut", "151:Config9 High Warn", "152:Config9 Low Warn", "153:Config9 High Shut", "154:Config9 Low Shut", "155:Config10 High Warn", "156:Config10 Low Warn", _
                            "157:Config10 High Shut", "158:Config10 Low Shut", "159:Reserved", "160:Reserved", "161:Over Flow Shutdown", "162:Over Flow Warn", "163:Reserved", "164:Reserved", _
                            "165:Reserved", "166:Reserved", "167:Reserved", "168:Reserved", "169:Reserved", "170:Reserved", "171:Reserved", "172:Reserved", _
                            "173:Reserved", "174:Reserved", "175:Reserved", "176:Reserved", "177:Reserved", "178:AIN8 S1 HighShut", "179:AIN8 S1 HighWarn", "180:AIN8 S1 LowShut", _
                            "181:AIN8 S1 LowWarn", "182:AIN8 S2 HighShut", "183:AIN8 S2 HighWarn", "184:AIN8 S2 LowShut", "185:AIN8 S2 LowWarn", "186:AIN8 S3 HighShut", "187:AIN8 S3 HighWarn", _
                            "188:AIN8 S3 LowShut", "189:AIN8 S3 LowWarn", "190:AIN8 S4 HighShut", "191:AIN8 S4 HighWarn", "192:AIN8 S4 LowShut", "193:AIN8 S4 LowWarn", "194:AIN8 S5 HighShut", "195:AIN8 S5 HighWarn", _
                            "196:AIN8 S5 LowShut", "197:AIN8 S5 LowWarn", "198:AIN8 S6 HighShut", "199:AIN8 S6 HighWarn", "200:AIN8 S6 LowShut", "201:AIN8 S6 LowWarn", "202:AIN8 S7 HighShut", "203:AIN8 S7 HighWarn", _
                            "204:AIN8 S7 LowShut", "205:AIN8 S7 LowWarn", "206:AIN8 S8 HighShut", "207:AIN8 S8 HighWarn", "208:AIN8 S8 LowShut", "209:AIN8 S8 LowWarn", "210:Reserved", "211:Reserved", _
                            "212:Reserved", "213:Reserved", "214:Reserved", "215:Reserved", "216:Reserved", "217:Reserved", "218:Reserved", "219:Reserved", _
                            "220:Reserved", "221:Reserved", "222:Reserved", "223:Reserved", "224:Reserved", "225:Reserved", "226:Reserved", "227:Reserved", "228:Reserved", "229:Reserved", _
                            "230:In Stop Mode", "231:In Manual Mode", "232:Reserved", "233:In Auto Mode", "234:Loading Status", "235:Reserved", "236:Reserved", "237:Reserved", "238:Reserved", "239:Reserved", _
                        "240:PLC Flag 1", "241:PLC Flag 2", "242:PLC Flag 3", "243:PLC Flag 4", "244:PLC Flag 5", "245:PLC Flag 6", "246:PLC Flag 7", "247:PLC Flag 8", "248:PLC Flag 9", "249:PLC Flag 10", "250:PLC Flag 11", "251:PLC Flag 12", _
                            "252:PLC Flag 13", "253:PLC Flag 14", "254:PLC Flag 15", "255:PLC Flag 16", "256:PLC Flag 17", "257:PLC Flag 18", "258:PLC Flag 19", "259:PLC Flag 20", "260:PLC Flag 21", _
                            "261:PLC Flag 22", "262:PLC Flag 23", "263:PLC Flag 24", "264:PLC Flag 25", "265:PLC Flag 26", "266:PLC Flag 27", "267:PLC Flag 28", "268:PLC Flag 29", "269:PLC Flag 30", _
                            "270:PLC Flag 31", "271:PLC Flag 32", "272:PLC Flag 33", "273:PLC Flag 34", "274:PLC Flag 35", "275:PLC Flag 36", "276:PLC Flag 37", "277:PLC Flag 38", _
                            "278:PLC Flag 39", "279:PLC Flag 40", "280:Reserved", "281:Reserved", "282:Reserved", "283:Reserved", "284:Reserved", _
                            "285:Reserved", "286:Reserved", "287:Reserved", "288:Reserved", "289:Reserved", "290:D-dri Pump Start", "291:D-dri Pump Stop", _
                            "292:E-dri Pump Start", "293:Reserved", "294:Reserved", "295:Reserved", "296:Reserved", "297:Reserved", "298:Reserved", "299:Reserved"}

    ''' <summary>
    ''' Speed adjust interface 0 to 4: none, relay, analog governor, CAN, throttle. The leading
    ''' digit of each text equals the index.
    ''' </summary>
    Public AdjustSpeedInterface_C() As String = {"0 未使用", "1 继电器调速", "2 GOV模拟量调速", "3 CAN调速", "4 油门调速"}
    ''' <summary>
    ''' Traditional copy. Like SelfprimingPumpType, these entries put a space after the leading
    ''' digit instead of the colon used by Input, Output and Pump. Reading the number from the text
    ''' therefore means reading up to the space.
    ''' </summary>
    Public AdjustSpeedInterface_TW() As String = {"0 未使用", "1 繼電器調速", "2 GOV模擬量調速", "3 CAN調速", "4 油門調速"}
    ''' <summary>
    ''' English copy. Index 0, "Not Used", is the choice with no interface, which leaves 1 to 4 as
    ''' the real interfaces; for example, "3 CAN AdjSpeed" is 3.
    ''' </summary>
    Public AdjustSpeedInterface_E() As String = {"0 Not Used", "1 Relay AdjSpeed", "2 Gov AdjSpeed", "3 CAN AdjSpeed", "4 Throttle AdjSpeed"}

    ''' <summary>
    ''' 0 auto, 1 manual, 2 keep the mode that was in force before power was lost.
    ''' </summary>
    Public AdjustSpeedMode_C() As String = {"0 自动模式", "1 手动模式", "2 保持断电前模式"}
    ''' <summary>
    ''' Traditional copy. Entry 2 (保持斷電前模式) keeps the last mode across a power loss, and it is the
    ''' only entry that is not itself a mode.
    ''' </summary>
    Public AdjustSpeedMode_TW() As String = {"0 自動模式", "1 手動模式", "2 保持斷電前模式"}
    ''' <summary>
    ''' English copy. Entry 0 is "0 Auto Mode " with a trailing space, so a text comparison against
    ''' "0 Auto Mode" does not match. The index is what identifies the choice.
    ''' </summary>
    Public AdjustSpeedMode_E() As String = {"0 Auto Mode ", "1 Manual Mode", "2 Last Mode"}

    ''' <summary>
    ''' What the speed control follows: 0 outlet pressure, 1 inlet pressure, 2 engine speed, 3
    ''' manual.
    ''' </summary>
    Public AdjustSpeedTarget_C() As String = {"0 出水压力", "1 进水压力", "2 发动机转速", "3 手动调速"}
    ''' <summary>
    ''' Traditional copy. The first three targets also appear in PLC_Define's instrument lists, but
    ''' at other indices: outlet pressure is 5 there, inlet pressure 6 and engine speed 0. A target
    ''' index therefore cannot be used as an instrument index.
    ''' </summary>
    Public AdjustSpeedTarget_TW() As String = {"0 出水壓力", "1 進水壓力", "2 發動機轉速", "3 手動調速"}
    ''' <summary>
    ''' English copy. Target 3 reads "Manual Adjust Speed". It is a separate setting from
    ''' AdjustSpeedMode, where manual is 1, so the two "manual" entries have different numbers.
    ''' </summary>
    Public AdjustSpeedTarget_E() As String = {"0 Outlet Pressure", "1 Inlet Pressure", "2 Engine Speed", "3 Manual Adjust Speed"}

    ''' <summary>
    ''' 0 off load, 1 on load.
    ''' </summary>
    Public LoadMode_C() As String = {"不带载", "带载"}
    ''' <summary>
    ''' Traditional copy: 0 不帶載 (off load), 1 帶載 (on load).
    ''' </summary>
    Public LoadMode_TW() As String = {"不帶載", "帶載"}
    ''' <summary>
    ''' English copy. StartEvent keeps the same off-then-on order, so a remote start event is 3 plus
    ''' this index and a scheduled run event is 7 plus it; on load (1) gives 4 and 8. Input reverses
    ''' the pair: 28 is remote start on load and 29 off load.
    ''' </summary>
    Public LoadMode_E() As String = {"Off Load", "On Load"}

    ''' <summary>
    ''' Schedule cycle: 0 monthly, 1 weekly, 2 daily.
    ''' </summary>
    Public CycleMode_C() As String = {"每月", "每周", "每天"}
    ''' <summary>
    ''' Traditional copy whose three texts are the same characters as CycleMode_C.
    ''' </summary>
    Public CycleMode_TW() As String = {"每月", "每周", "每天"}
    ''' <summary>
    ''' English copy. The entries run from the longest period to the shortest: 0 month, 1 week, 2
    ''' day.
    ''' </summary>
    Public CycleMode_E() As String = {"Monthly", "Weekly", "Daily"}

    ''' <summary>
    ''' Index 0 is Sunday, as in the .NET DayOfWeek enumeration, so a DayOfWeek value converted to
    ''' Integer indexes this list directly.
    ''' </summary>
    Public WeekList_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    ''' <summary>
    ''' Traditional copy, equal to WeekList_C and to Str_Week_C and Str_Week_TW in PLC_Define; all
    ''' of them start at Sunday.
    ''' </summary>
    Public WeekList_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    ''' <summary>
    ''' English full names. Str_Week_E in PLC_Define holds three-letter forms at the same positions.
    ''' So index 3 is "Wednesday" here and "Wed" there, and CInt(DayOfWeek.Wednesday), which is 3,
    ''' selects both.
    ''' </summary>
    Public WeekList_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", _
                                         "Friday", "Saturday"}
    ''' <summary>
    ''' ECU is at 0 and programmable sensors 1 to 10 are at 1 to 10, so index n is sensor n.
    ''' SensorSelect has the same layout with "not used" at 0, so the two lists agree on 1 to 10 and
    ''' differ only at 0.
    ''' </summary>
    Public SensorSelect1_C() As String = {"ECU", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", _
                                         "可编程传感器6", "可编程传感器7", "可编程传感器8", "可编程传感器9", "可编程传感器10"}
    ''' <summary>
    ''' Traditional copy; for example, a value of 7 reads 可編程傳感器7, programmable sensor 7.
    ''' </summary>
    Public SensorSelect1_TW() As String = {"ECU", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", _
                                         "可編程傳感器6", "可編程傳感器7", "可編程傳感器8", "可編程傳感器9", "可編程傳感器10"}
    ''' <summary>
    ''' English copy, which calls the programmable sensors "Flexible Sensor". The alarm lists name
    ''' the same sensors "Config Sensor" (ShutDown_E, Warn_E) and "Flex. Sensor" (AlarmStr_E).
    ''' </summary>
    Public SensorSelect1_E() As String = {"ECU", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", _
                                         "Flexible Sensor6", "Flexible Sensor7", "Flexible Sensor8", "Flexible Sensor9", "Flexible Sensor10"}

    ''' <summary>
    ''' Sensor choice with no sensor selected at 0. AdjustSensorSelect is this list cut after its
    ''' ninth entry, and SensorSelectLL is this list with a twelfth entry added. The three lists
    ''' therefore agree on every index they share.
    ''' </summary>
    Public SensorSelect_C() As String = {"不使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", _
                                        "可编程传感器6", "可编程传感器7", "可编程传感器8", "可编程传感器9", "可编程传感器10"}
    ''' <summary>
    ''' Traditional copy with the same 11 positions.
    ''' </summary>
    Public SensorSelect_TW() As String = {"不使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", _
                                        "可編程傳感器6", "可編程傳感器7", "可編程傳感器8", "可編程傳感器9", "可編程傳感器10"}
    ''' <summary>
    ''' English copy. With 11 entries, 10 (Flexible Sensor10) is the highest valid index.
    ''' </summary>
    Public SensorSelect_E() As String = {"Not Used", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", _
                                        "Flexible Sensor6", "Flexible Sensor7", "Flexible Sensor8", "Flexible Sensor9", "Flexible Sensor10"}
    ''' <summary>
    ''' SensorSelect plus index 11, the outlet pressure sensor. 0 to 10 are unchanged, so a value
    ''' taken from SensorSelect keeps its meaning here.
    ''' </summary>
    Public SensorSelectLL_C() As String = {"不使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", _
                                        "可编程传感器6", "可编程传感器7", "可编程传感器8", "可编程传感器9", "可编程传感器10", "出水压力传感器"}
    ''' <summary>
    ''' Traditional copy; 出水壓力傳感器 at 11 is its only addition.
    ''' </summary>
    Public SensorSelectLL_TW() As String = {"不使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", _
                                        "可編程傳感器6", "可編程傳感器7", "可編程傳感器8", "可編程傳感器9", "可編程傳感器10", "出水壓力傳感器"}
    ''' <summary>
    ''' English copy. With 12 entries, 11 ("Outlet Pressure Sensor") is the highest valid index.
    ''' AdjustSpeedTarget also names outlet pressure, but at its own index 0.
    ''' </summary>
    Public SensorSelectLL_E() As String = {"Not Used", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", _
                                        "Flexible Sensor6", "Flexible Sensor7", "Flexible Sensor8", "Flexible Sensor9", "Flexible Sensor10", "Outlet Pressure Sensor"}

    ''' <summary>
    ''' Programmable sensors 1 to 8 only (nine entries, 0 to 8). Sensors 9 and 10 cannot be picked
    ''' from this list, and an index of 9 or 10 is out of range.
    ''' </summary>
    Public AdjustSensorSelect_C() As String = {"不使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", _
                                        "可编程传感器6", "可编程传感器7", "可编程传感器8"}
    ''' <summary>
    ''' Traditional copy with nine entries, 0 to 8.
    ''' </summary>
    Public AdjustSensorSelect_TW() As String = {"不使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", _
                                        "可編程傳感器6", "可編程傳感器7", "可編程傳感器8"}
    ''' <summary>
    ''' English copy. A value of 8 (Flexible Sensor8) is the largest this list can show, and
    ''' SensorSelect_E shows the same text at 8.
    ''' </summary>
    Public AdjustSensorSelect_E() As String = {"Not Used", "Flexible Sensor1", "Flexible Sensor2", "Flexible Sensor3", "Flexible Sensor4", "Flexible Sensor5", _
                                        "Flexible Sensor6", "Flexible Sensor7", "Flexible Sensor8"}
    ''' <summary>
    ''' 0 counts engine running hours, 1 uses the real-time clock.
    ''' </summary>
    Public ClockType_C() As String = {"机组运行时间", "实时时钟"}
    ''' <summary>
    ''' Traditional copy: 0 機組運行時間 (running time), 1 實時時鐘 (real-time clock).
    ''' </summary>
    Public ClockType_TW() As String = {"機組運行時間", "實時時鐘"}
    ''' <summary>
    ''' English copy with two entries, so only 0 and 1 are valid.
    ''' </summary>
    Public ClockType_E() As String = {"Runing Time", "Real Time Clock"}

    ''' <summary>
    ''' 0 none, 1 warn, 2 shutdown, 3 indication. "None" comes first here, unlike Action, where it
    ''' is last. DeadlineAction uses this same order.
    ''' </summary>
    Public MaintainActionType_C() As String = {"无动作", "警告", "报警停机", "指示"}
    ''' <summary>
    ''' Traditional copy with the same four positions.
    ''' </summary>
    Public MaintainActionType_TW() As String = {"無動作", "警告", "報警停機", "指示"}
    ''' <summary>
    ''' English copy. Mapped from Action, warn 0 becomes 1, shutdown 1 becomes 2 and none 2 becomes
    ''' 0. Indication at 3 has no Action counterpart.
    ''' </summary>
    Public MaintainActionType_E() As String = {"None", "Warn", "Shutdown", "Indication"}

    ''' <summary>
    ''' Temperature sensor curves, 16 entries 00 to 15; the two-digit prefix equals the index. 01 to
    ''' 03 are the custom resistance, 4-20 mA and voltage curves. 04 to 11 are fixed curves named
    ''' after sensors, and 12 to 15 are reserved.
    ''' </summary>
    Public TemperatureCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy. Entries 04 to 11 are sensor names in Latin letters, identical in all three
    ''' languages; only 00 to 03 and the reserved slots are translated.
    ''' </summary>
    Public TemperatureCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Curve numbers differ between lists. 11 is PT100 here and in
    ''' TemperatureCureType_AIN8 but reserved in PressureCureType. SGD is 09 here and in
    ''' PressureCureType, 04 in YeWeiCureType and 03 in LevelCureType.
    ''' </summary>
    Public TemperatureCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 PT100", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' The same 16 positions with 02 and 03 (custom 4-20 mA and voltage) turned into reserved.
    ''' Every other entry keeps its index, so any value other than 02 or 03 reads the same in this
    ''' list and in the full one.
    ''' </summary>
    Public TemperatureCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy with the same reserved slots 02 and 03.
    ''' </summary>
    Public TemperatureCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. The selectable entries are 00, 01 and 04 to 11, so a stored 02 or 03 taken
    ''' from the full list reads "Reserved" here.
    ''' </summary>
    Public TemperatureCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 PT100", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Only 00 (not used) and 02 (custom 4-20 mA) are real choices. Keeping 02 at the same index as
    ''' in the full curve lists lets one curve number mean the same thing for these sensors and the
    ''' others.
    ''' </summary>
    Public Sensor9_10_C() As String = {"00 不使用", "01 保留", "02 自定义4-20mA曲线", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                        "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy, where 02 is the only curve entry.
    ''' </summary>
    Public Sensor9_10_TW() As String = {"00 不使用", "01 保留", "02 自定義4-20mA曲綫", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                        "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. A value from TemperatureCureType other than 00 or 02 reads "Reserved" here;
    ''' for example, 11 (PT100 there) shows as "11 Reserved".
    ''' </summary>
    Public Sensor9_10_E() As String = {"00 Not Used", "01 Reserved", "02 Custom 4-20mA Curve", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                        "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
    ''' <summary>
    ''' Same order as Action: 0 warn, 1 shutdown, 2 none.
    ''' </summary>
    Public SensorAction_C() As String = {"警告", "报警停机", "无动作"}
    ''' <summary>
    ''' Traditional copy, equal text for text to Action_TW.
    ''' </summary>
    Public SensorAction_TW() As String = {"警告", "報警停機", "無動作"}
    ''' <summary>
    ''' English copy, equal to Action_E. A stored 1 reads "Shutdown" in both of them, but "Warn" in
    ''' Action1_E.
    ''' </summary>
    Public SensorAction_E() As String = {"Warn", "Shutdown", "None"}

    ''' <summary>
    ''' 0 Celsius, 1 Fahrenheit. The symbols are the same in all three languages, so the three lists
    ''' are identical.
    ''' </summary>
    Public TempUnit_C() As String = {"℃", "℉"}
    ''' <summary>
    ''' Traditional copy: 0 ℃, 1 ℉.
    ''' </summary>
    Public TempUnit_TW() As String = {"℃", "℉"}
    ''' <summary>
    ''' English copy with two entries, so 0 and 1 are the only valid indices.
    ''' </summary>
    Public TempUnit_E() As String = {"℃", "℉"}
    ''' <summary>
    ''' Single entry, so 0 is the only valid index.
    ''' </summary>
    Public LevelUnit_C() As String = {"%"}
    ''' <summary>
    ''' Traditional copy, holding only the percent sign.
    ''' </summary>
    Public LevelUnit_TW() As String = {"%"}
    ''' <summary>
    ''' English copy. Any index other than 0 is out of range in all three LevelUnit lists.
    ''' </summary>
    Public LevelUnit_E() As String = {"%"}
    ''' <summary>
    ''' Source of the value: 0 analog input, 1 ECU.
    ''' </summary>
    Public Dplus_C() As String = {"模拟量", "ECU"}
    ''' <summary>
    ''' Traditional copy: 0 模擬量 (analog), 1 ECU.
    ''' </summary>
    Public Dplus_TW() As String = {"模擬量", "ECU"}
    ''' <summary>
    ''' English copy. ECU is 1 here but 0 in SensorSelect1, so the same source has a different
    ''' number in the two lists.
    ''' </summary>
    Public Dplus_E() As String = {"Analog Quantity", "ECU"}
    ''' <summary>
    ''' 0 kPa, 1 bar, 2 psi. WaterPressureUnit keeps these three at the same indices and adds 3 MPa
    ''' and 4 MPa/bar. So any index from this list can be shown with the water list, but 3 and 4 are
    ''' out of range here.
    ''' </summary>
    Public PressureUnit_C() As String = {"kPa", "bar", "psi"}
    ''' <summary>
    ''' Traditional copy. The symbols are not translated, so the three lists are equal entry by
    ''' entry.
    ''' </summary>
    Public PressureUnit_TW() As String = {"kPa", "bar", "psi"}
    ''' <summary>
    ''' English copy. Each unit sits at the same index in WaterPressureUnit; for example, psi is 2
    ''' in both.
    ''' </summary>
    Public PressureUnit_E() As String = {"kPa", "bar", "psi"}
    ''' <summary>
    ''' A superset of PressureUnit. Entries 0 to 2 are identical, and 4 combines two units in one
    ''' label.
    ''' </summary>
    Public WaterPressureUnit_C() As String = {"kPa", "bar", "psi", "MPa", "MPa/bar"}
    ''' <summary>
    ''' Traditional copy, equal to the Simplified list.
    ''' </summary>
    Public WaterPressureUnit_TW() As String = {"kPa", "bar", "psi", "MPa", "MPa/bar"}
    ''' <summary>
    ''' English copy. With five entries, 4 ("MPa/bar") is the highest valid index.
    ''' </summary>
    Public WaterPressureUnit_E() As String = {"kPa", "bar", "psi", "MPa", "MPa/bar"}
    ''' <summary>
    ''' 0 cubic metres per hour, 1 litres per second.
    ''' </summary>
    Public FlowUnit_C() As String = {"m³/h", "L/s"}
    ''' <summary>
    ''' Traditional copy: 0 m³/h, 1 L/s.
    ''' </summary>
    Public FlowUnit_TW() As String = {"m³/h", "L/s"}
    ''' <summary>
    ''' English copy, with the same text as in the other two languages.
    ''' </summary>
    Public FlowUnit_E() As String = {"m³/h", "L/s"}
    ''' <summary>
    ''' Single entry, so 0 is the only valid index.
    ''' </summary>
    Public ShakeUnit_C() As String = {"mm/s"}
    ''' <summary>
    ''' Traditional copy, holding the single unit mm/s.
    ''' </summary>
    Public ShakeUnit_TW() As String = {"mm/s"}
    ''' <summary>
    ''' English copy. As with LevelUnit, only index 0 exists.
    ''' </summary>
    Public ShakeUnit_E() As String = {"mm/s"}
    ''' <summary>
    ''' Single entry with no _C, _TW or _E copies, because the text is the same in every language.
    ''' </summary>
    Public WaterUnit() As String = {"ppm"}

    ''' <summary>
    ''' Pressure curves, 16 entries. 00 to 10 follow the temperature list, except that 04 and 07
    ''' name 10 bar versions. 11 is reserved here, where the temperature list has PT100.
    ''' </summary>
    Public PressureCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy with the same 16 positions.
    ''' </summary>
    Public PressureCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Entries 00 to 03, 05, 06, 08 to 10 and 12 to 15 are the same text as in
    ''' TemperatureCureType_E; only 04, 07 and 11 differ between the two lists.
    ''' </summary>
    Public PressureCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Pressure curves with 02 and 03 reserved. The other entries keep the indices they have in
    ''' PressureCureType.
    ''' </summary>
    Public PressureCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy; the selectable entries are 00, 01 and 04 to 10.
    ''' </summary>
    Public PressureCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Compared with TemperatureCureType1_E, 11 is reserved here, so this pressure
    ''' list offers one curve fewer.
    ''' </summary>
    Public PressureCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' 00 to 03 are as in the other curve lists, 04 is SGD, 05 is SGH, 06 is reserved, and 07 to 10
    ''' are fixed curves labelled with ohm ranges. SGD and SGH are at 04 and 05 here, at 09 and 10
    ''' in the temperature and pressure lists, and at 03 and 04 in LevelCureType. A curve number
    ''' therefore has meaning only together with its list.
    ''' </summary>
    Public YeWeiCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 SGD", "05 SGH", "06 保留", "07 0-130Ω", "08 10-180Ω", "09 240-33Ω", "10 70-10Ω", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy. The ohm-range labels at 07 to 10 are the same text in all three languages.
    ''' </summary>
    Public YeWeiCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 SGD", "05 SGH", "06 保留", "07 0-130Ω", "08 10-180Ω", "09 240-33Ω", "10 70-10Ω", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Slot 06 is reserved between SGH at 05 and the ohm-range curves at 07 to 10; 11
    ''' to 15 are reserved, as in the other curve lists.
    ''' </summary>
    Public YeWeiCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 SGD", "05 SGH", "06 Reserved", "07 0-130Ω", "08 10-180Ω", "09 240-33Ω", "10 70-10Ω", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
    ''' <summary>
    ''' The same list with 02 and 03 reserved. SGD, SGH and the ohm-range curves stay at 04 to 10.
    ''' </summary>
    Public YeWeiCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 保留", "07 0-130Ω", "08 10-180Ω", "09 240-33Ω", "10 70-10Ω", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy with 02 and 03 reserved.
    ''' </summary>
    Public YeWeiCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 保留", "07 0-130Ω", "08 10-180Ω", "09 240-33Ω", "10 70-10Ω", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy, whose selectable entries are 00, 01, 04, 05 and 07 to 10.
    ''' </summary>
    Public YeWeiCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 SGD", "05 SGH", "06 Reserved", "07 0-130Ω", "08 10-180Ω", "09 240-33Ω", "10 70-10Ω", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Level curves. There is no custom voltage curve, so SGD and SGH move up to 03 and 04; 05 to
    ''' 15 are reserved.
    ''' </summary>
    Public LevelCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 SGD", "04 SGH", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy with the same 16 positions.
    ''' </summary>
    Public LevelCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 SGD", "04 SGH", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. For example, a stored 03 reads "SGD" here but "Custom Volt. Curve" in
    ''' YeWeiCureType_E, where SGD is 04.
    ''' </summary>
    Public LevelCureType_E() As String = {"0 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 SGD", "04 SGH", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Flow curves: only the three custom curves 01 to 03, with 04 to 15 reserved.
    ''' </summary>
    Public FlowTypeCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy with the same 16 positions.
    ''' </summary>
    Public FlowTypeCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Entries 00 to 03 are the same text as in TemperatureCureType_E and 04 to 15
    ''' are all reserved, so this list offers only the three custom curves.
    ''' </summary>
    Public FlowTypeCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Only 00 and 01 are real choices; every other position is reserved.
    ''' </summary>
    Public FlowTypeCureType1_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy, in which 01, the custom resistance curve, is the only curve.
    ''' </summary>
    Public FlowTypeCureType1_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. 00 and 01 read the same as in FlowTypeCureType_E, and any other stored value
    ''' shows "Reserved".
    ''' </summary>
    Public FlowTypeCureType1_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}


    ''' <summary>
    ''' Sensor kinds, 8 entries. SensorType1, SensorType2 and SensorType3 are the first 4, 5 and 6
    ''' entries of this list in the same order. An index chosen from a shorter list therefore names
    ''' the same kind here.
    ''' </summary>
    Public SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "管网压力传感器", "进水压力传感器", "水池水位传感器"}
    ''' <summary>
    ''' Traditional copy with the same eight positions.
    ''' </summary>
    Public SensorType_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "管網壓力傳感器", "進水壓力傳感器", "水池水位傳感器"}
    ''' <summary>
    ''' English copy. Index 7 (water level) exists only in this full list. SensorType3 ends at 5 and
    ''' has neither inlet pressure (6) nor water level (7).
    ''' </summary>
    Public SensorType_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor", "Pipe Pressure Sensor", "Inlet Pressure", "Water Level Sensor"}

    ''' <summary>
    ''' Only the first four kinds: none, temperature, pressure and level. There is no flow sensor,
    ''' so 4 is out of range here.
    ''' </summary>
    Public SensorType1_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器"}
    ''' <summary>
    ''' Traditional copy of the four kinds.
    ''' </summary>
    Public SensorType1_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器"}
    ''' <summary>
    ''' English copy, with shorter names ("Temp. Sensor", "Press. Sensor") than SensorType_E uses at
    ''' the same indices.
    ''' </summary>
    Public SensorType1_E() As String = {"Not Used", "Temp. Sensor", "Press. Sensor", "Level Sensor"}

    ''' <summary>
    ''' Five kinds, adding flow at 4.
    ''' </summary>
    Public SensorType2_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器"}
    ''' <summary>
    ''' Traditional copy of the five kinds.
    ''' </summary>
    Public SensorType2_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器"}
    ''' <summary>
    ''' English copy, using the full names of SensorType_E.
    ''' </summary>
    Public SensorType2_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor"}

    ''' <summary>
    ''' Six kinds, adding pipe pressure at 5. In SensorType4 and SensorTypeAIN8, index 5 is the
    ''' vibration sensor instead, so a 5 from this list and a 5 from those lists name different
    ''' kinds.
    ''' </summary>
    Public SensorType3_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "管网压力传感器"}
    ''' <summary>
    ''' Traditional copy of the six kinds.
    ''' </summary>
    Public SensorType3_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "管網壓力傳感器"}
    ''' <summary>
    ''' English copy, where "Pipe Pressure Sensor" at 5 is the last entry.
    ''' </summary>
    Public SensorType3_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Flow Sensor", "Pipe Pressure Sensor"}

    ''' <summary>
    ''' Index 5 is the vibration sensor and 6 the water quality sensor. The _C1, _TW1 and _E1 lists
    ''' below insert 485 communication at 6 and move water quality to 7. So index 6 names a
    ''' different kind in the two sets, and 7 exists only in the second.
    ''' </summary>
    Public SensorType4_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "振动传感器", "水质传感器"}
    ''' <summary>
    ''' Traditional copy. Entries 0 to 4 are the same kinds as in SensorType2, so none through flow
    ''' keep their indices across these lists.
    ''' </summary>
    Public SensorType4_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "振动传感器", "水質傳感器"}
    ''' <summary>
    ''' English copy, using the short names of SensorType1_E for entries 1 to 3.
    ''' </summary>
    Public SensorType4_E() As String = {"Not Used", "Temp. Sensor", "Press. Sensor", "Level Sensor", "Flow Sensor", "Shake Sensor", "Water Qlty. Sensor"}
    ''' <summary>
    ''' Eight kinds. To convert a value from SensorType4, 0 to 5 stay the same and water quality
    ''' moves from 6 to 7. Index 6 here (485 communication) has no counterpart there.
    ''' </summary>
    Public SensorType4_C1() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "振动传感器", "485通信获取", "水质传感器"}
    ''' <summary>
    ''' Traditional copy of the eight kinds.
    ''' </summary>
    Public SensorType4_TW1() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "振動傳感器", "485通信獲取", "水質傳感器"}
    ''' <summary>
    ''' English copy, with "485 Comm.Get" at 6.
    ''' </summary>
    Public SensorType4_E1() As String = {"Not Used", "Temp. Sensor", "Press. Sensor", "Level Sensor", "Flow Sensor", "Shake Sensor", "485 Comm.Get", "Water Qlty. Sensor"}

    ''' <summary>
    ''' Sensor kinds for the AIN8 channels: the same seven entries, in the same order, as
    ''' SensorType4_C.
    ''' </summary>
    Public SensorTypeAIN8_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "振动传感器", "水质传感器"}
    ''' <summary>
    ''' Traditional copy, equal entry for entry to SensorType4_TW.
    ''' </summary>
    Public SensorTypeAIN8_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量傳感器", "振动传感器", "水質傳感器"}
    ''' <summary>
    ''' English copy, equal to SensorType4_E, so an AIN8 sensor kind and a SensorType4 kind share
    ''' every index.
    ''' </summary>
    Public SensorTypeAIN8_E() As String = {"Not Used", "Temp. Sensor", "Press. Sensor", "Level Sensor", "Flow Sensor", "Shake Sensor", "Water Qlty. Sensor"}

'输入检测
    Public TemperatureCureType_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' TemperatureCureType_AIN8_C above and its two copies are the AIN8 channel temperature curves.
    ''' The custom curves at 01 to 03 and PT100 at 11 keep the indices they have in
    ''' TemperatureCureType. The fixed curves at 04 to 10 of that list are reserved here.
    ''' </summary>
    Public TemperatureCureType_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Like every curve list in this module it has 16 entries, so 00 to 15 are the
    ''' valid curve numbers.
    ''' </summary>
    Public TemperatureCureType_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 PT100", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' AIN8 pressure curves: custom curves 01 to 03 only, and the rest reserved.
    ''' </summary>
    Public PressureType_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy. Both Chinese AIN8 pressure lists hold the same texts as FlowTypeCureType
    ''' at every position.
    ''' </summary>
    Public PressureType_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. Compared with TemperatureCureType_AIN8_E, 11 is reserved here rather than
    ''' PT100, while 00 to 03 agree.
    ''' </summary>
    Public PressureType_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt. Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
    ''' <summary>
    ''' The same layout as the AIN8 pressure list. PercentageType1_AIN8 below leaves only 00 and 01
    ''' as real choices.
    ''' </summary>
    Public PercentageType_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy, with the same texts as PressureType_AIN8_TW at every position.
    ''' </summary>
    Public PercentageType_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲線", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy with the same choices: 00 none and the three custom curves 01 to 03.
    ''' </summary>
    Public PercentageType_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
    ''' <summary>
    ''' Percentage curves with 02 and 03 reserved. Only 00 and 01 remain, with the same texts as
    ''' FlowTypeCureType1_C.
    ''' </summary>
    Public PercentageType1_AIN8_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional copy of the reduced list.
    ''' </summary>
    Public PercentageType1_AIN8_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English copy. A stored 02 or 03, valid in PercentageType_AIN8_E, reads "Reserved" here.
    ''' </summary>
    Public PercentageType1_AIN8_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

'发电机状态
    Public GensState_C() As String = {"待机", "预热延时", "燃油输出", "起动延时", "起动间隔", "安全延时", "开机怠速", "高速暖机", "准备带载", "正常运行", _
                                     "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "停稳后延时", "吸水泵起动", "吸水泵起动间隔", "等待吸水泵压力到"}
    ''' <summary>
    ''' Run states, 19 entries 0 to 18, with GensState_C above at the same positions. 0 to 15 cover
    ''' rest, preheat, fuel on, crank, crank rest, safety delay, start idle, warm-up, waiting for
    ''' load, running, cooling, stop idle, energise to stop, waiting to stop, fail to stop and the
    ''' after-stop delay. 16 to 18 are the suction pump crank, its rest and waiting for its
    ''' pressure.
    ''' </summary>
    Public GensState_TW() As String = {"待機", "預熱延時", "燃油輸出", "起動延時", "起動間隔", "安全延時", "開機怠速", "高速暖機", "準備帶載", "正常運行", _
                                     "高速散熱", "停機怠速", "得電停機", "等待停穩", "停機失敗", "停穩後延時", "吸水泵起動", "吸水泵起動間隔", "等待吸水泵壓力到"}
    ''' <summary>
    ''' English copy. Examples: 3 is "Cranking", 9 "Normal Running" and 14 "Failed to Stop". The
    ''' three pump states come last, at 16 to 18.
    ''' </summary>
    Public GensState_E() As String = {"At Rest", "Pre-heating", "Fuel On", "Cranking", "Crank Rest", "Safety On ", "Start Idle", "Warming Up", "Waiting For Load", "Normal Running", _
                                     "Cooling Time", "Stop Idle", "ETS Solenoid Hold", "Fail to Stop Delay", "Failed to Stop", "After Stop Time", "PumpCranking", "Suct.PumpCrankRest", "Waiting Press.to"}

'远程模式状态
    Public RemoteStartState_C() As String = {"待机", "开机延时", "停机延时"}
    ''' <summary>
    ''' RemoteStartState_C above and these copies: 0 at rest, 1 start delay, 2 stop delay.
    ''' </summary>
    Public RemoteStartState_TW() As String = {"待機", "開機延時", "停機延時"}
    ''' <summary>
    ''' English copy; its entry 0, "At Rest", is the same text as GensState_E at 0.
    ''' </summary>
    Public RemoteStartState_E() As String = {"At Rest", "Start Delay", "Stop Delay"}

    ''' <summary>
    ''' Cause of a remote start: 0 none, 1 remote start, 2 high water level, 3 low pipe pressure, 4
    ''' scheduled run.
    ''' </summary>
    Public RemoteStartType_C() As String = {"无效", "远程开机", "水位高开机", "管网压力低开机", "调度开机"}
    ''' <summary>
    ''' Traditional copy. Several causes have start events of the same name under other numbers:
    ''' remote start (1) matches StartEvent 3 or 4, low pipe pressure (3) matches 11, and scheduled
    ''' run (4) matches 7 or 8.
    ''' </summary>
    Public RemoteStartType_TW() As String = {"無效", "遠程開機", "水位高開機", "管網壓力低開機", "調度開機"}
    ''' <summary>
    ''' English copy with five entries, so 4 (Scheduled Run) is the highest valid index.
    ''' </summary>
    Public RemoteStartType_E() As String = {"Wait For", "RemoteStart", "High Level Start", "Low PipePressure", "Scheduled Run"}

    ''' <summary>
    ''' Same four entries and order as MaintainActionType, with none at 0.
    ''' </summary>
    Public DeadlineAction_C() As String = {"无动作", "警告", "报警停机", "指示"}
    ''' <summary>
    ''' Traditional copy, equal entry for entry to MaintainActionType_TW.
    ''' </summary>
    Public DeadlineAction_TW() As String = {"無動作", "警告", "報警停機", "指示"}
    ''' <summary>
    ''' English copy, equal to MaintainActionType_E, so a value shows the same word with either
    ''' list.
    ''' </summary>
    Public DeadlineAction_E() As String = {"None", "Warn", "Shutdown", "Indication"}

'开机方式
    Public StartEvent_C() As String = {"手动开机", "手动停机", "自动停机", "远端不带载开机", "远端带载开机", "消防信号开机", "市电异常开机", "调度不带载开机", "调度带载开机", "需求开机", "孤岛开机", _
                                      "管网压力低开机", "维护保养复位"}
    ''' <summary>
    ''' StartEvent_C above and these copies hold 13 event causes, 0 to 12. Off load comes before on
    ''' load for both the remote starts (3, 4) and the scheduled runs (7, 8).
    ''' </summary>
    Public StartEvent_TW() As String = {"手動開機", "手動停機", "自動停機", "遠端不帶載開機", "遠端帶載開機", "消防信號開機", "市電異常開機", "調度不帶載開機", "調度帶載開機", "需求開機", "孤島開機", _
                                      "管網壓力低開機", "維護保養復位"}
    ''' <summary>
    ''' English copy. Input_E uses the same words at 28 ("RemoteStart OnLoad") and 29 ("RemoteStart
    ''' OffLoad"), in the reverse order of 3 and 4 here.
    ''' </summary>
    Public StartEvent_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start OffLoad", "Remote Start OnLoad", "Fire Fight Start", "Mains Fail Start", "ScheduledRun OffLoad", "ScheduledRun OnLoad", "Demand Start", "Island Start", _
                                      "Pipe Pressure Low", "Maintenance Reset"}

'停机报警
    Public ShutDown_C() As String = {"紧急停机报警", "发动机超速停机", "发动机欠速停机", "速度信号丢失报警", "保留", "保留", "保留", "保留", "起动失败报警", "保留", "维护时间到报警停机", "ECU报警停机", _
                                    "保留", "保留", "温度高输入报警停机", "油压低输入报警停机", "ECU通信失败报警停机", "发动机温度高停机", "发动机温度低停机", "保留", "保留", "发动机油压高停机", "发动机油压低停机", "保留", _
                                    "可编程传感器1开路", "可编程1高报警停机", "可编程1低报警停机", "保留", "可编程传感器2开路", "可编程2高报警停机", "可编程2低报警停机", "保留", "可编程传感器3开路", "可编程3高报警停机", "可编程3低报警停机", "保留", _
                                    "可编程传感器4开路", "可编程4高报警停机", "可编程4低报警停机", "保留", "可编程传感器5开路", "可编程5高报警停机", "可编程5低报警停机", "保留", "可编程传感器6开路", "可编程6高报警停机", "可编程6低报警停机", "保留", _
                                    "可编程传感器7开路", "可编程7高报警停机", "可编程7低报警停机", "保留", "可编程传感器8开路", "可编程8高报警停机", "可编程8低报警停机", "保留", "可编程传感器9开路", "可编程9高报警停机", "可编程9低报警停机", "保留", _
                                    "可编程传感器10开路", "可编程10高报警停机", "可编程10低报警停机", "保留", "AIN8传感器1开路", "AIN8传感器1高停机", "AIN8传感器1低停机", "保留", "AIN8传感器2开路", "AIN8传感器2高停机", "AIN8传感器2低停机", "保留", _
                                    "AIN8传感器3开路", "AIN8传感器3高停机", "AIN8传感器3低停机", "保留", "AIN8传感器4开路", "AIN8传感器4高停机", "AIN8传感器4低停机", "保留", "AIN8传感器5开路", "AIN8传感器5高停机", "AIN8传感器5低停机", "保留", _
                                    "AIN8传感器6开路", "AIN8传感器6高停机", "AIN8传感器6低停机", "保留", "AIN8传感器7开路", "AIN8传感器7高停机", "AIN8传感器7低停机", "保留", "AIN8传感器8开路", "AIN8传感器8高停机", "AIN8传感器8低停机", "保留", _
                                    "PLC功能1停机", "PLC功能2停机", "PLC功能3停机", "PLC功能4停机", "PLC功能5停机", "PLC功能6停机", "PLC功能7停机", "PLC功能8停机", "PLC功能9停机", "PLC功能10停机", "PLC功能11停机", "PLC功能12停机", _
                                    "PLC功能13停机", "PLC功能14停机", "PLC功能15停机", "PLC功能16停机", "输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "输入口6停机", "输入口7停机", "输入口8停机", _
                                    "输入口9停机", "输入口10停机", "输入口11停机", "输入口12停机", "授权时间到停机", "变速箱超速停机", "变速箱欠速停机", "超流量报警停机", "维护1报警停机", "维护2报警停机", "维护3报警停机", "维护4报警停机", _
                                    "维护5报警停机", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "PLC功能17停机", "PLC功能18停机", "PLC功能19停机", "PLC功能20停机", _
                                    "保留", "扩展输入模块通信失败", "AIN8通信失败", "扩展输出模块通信失败", "扩展输入1报警停机", "扩展输入2报警停机", "扩展输入3报警停机", "扩展输入4报警停机", "扩展输入5报警停机", "扩展输入6报警停机", "扩展输入7报警停机", "扩展输入8报警停机", _
                                    "扩展输入9报警停机", "扩展输入10报警停机", "扩展输入11报警停机", "扩展输入12报警停机", "扩展输入13报警停机", "扩展输入14报警停机", "扩展输入15报警停机", "扩展输入16报警停机", "保留", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留", "保留", "保留", "吸水泵起动失败报警", "吸水泵故障停机报警"}

    ''' <summary>
    ''' ShutDown_C above, this list and ShutDown_E hold the shutdown alarm names, 176 entries at
    ''' indices 0 to 175. Each sensor has a block of four slots in the order open circuit, high,
    ''' low, reserved. Programmable sensor n starts at 24 + 4 * (n - 1) and AIN8 sensor n at 64 + 4
    ''' * (n - 1). Example: programmable sensor 7 high is 24 + 4 * 6 + 1 = 49, and AIN8 sensor 5 low
    ''' is 64 + 4 * 4 + 2 = 82.
    ''' </summary>
    Public ShutDown_TW() As String = {"緊急停機報警", "發動機超速停機", "發動機欠速停機", "速度信號丟失報警", "保留", "保留", "保留", "保留", "起動失敗報警", "保留", "維護時間到報警停機", "ECU報警停機", _
                                    "保留", "保留", "溫度高輸入報警停機", "油壓低輸入報警停機", "ECU通信失敗報警停機", "發動機溫度高停機", "發動機溫度低停機", "保留", "保留", "發動機油壓高停機", "發動機油壓低停機", "保留", _
                                    "可編程傳感器1開路", "可編程1高報警停機", "可編程1低報警停機", "保留", "可編程傳感器2開路", "可編程2高報警停機", "可編程2低報警停機", "保留", "可編程傳感器3開路", "可編程3高報警停機", "可編程3低報警停機", "保留", _
                                    "可編程傳感器4開路", "可編程4高報警停機", "可編程4低報警停機", "保留", "可編程傳感器5開路", "可編程5高報警停機", "可編程5低報警停機", "保留", "可編程傳感器6開路", "可編程6高報警停機", "可編程6低報警停機", "保留", _
                                    "可編程傳感器7開路", "可編程7高報警停機", "可編程7低報警停機", "保留", "可編程傳感器8開路", "可編程8高報警停機", "可編程8低報警停機", "保留", "可編程傳感器9開路", "可編程9高報警停機", "可編程9低報警停機", "保留", _
                                    "可編程傳感器10開路", "可編程10高報警停機", "可編程10低報警停機", "保留", "AIN8傳感器1開路", "AIN8傳感器1高停機", "AIN8傳感器1低停機", "保留", "AIN8傳感器2開路", "AIN8傳感器2高停機", "AIN8傳感器2低停機", "保留", _
                                    "AIN8傳感器3開路", "AIN8傳感器3高停機", "AIN8傳感器3低停機", "保留", "AIN8傳感器4開路", "AIN8傳感器4高停機", "AIN8傳感器4低停機", "保留", "AIN8傳感器5開路", "AIN8傳感器5高停機", "AIN8傳感器5低停機", "保留", _
                                    "AIN8傳感器6開路", "AIN8傳感器6高停機", "AIN8傳感器6低停機", "保留", "AIN8傳感器7開路", "AIN8傳感器7高停機", "AIN8傳感器7低停機", "保留", "AIN8傳感器8開路", "AIN8傳感器8高停機", "AIN8傳感器8低停機", "保留", _
                                    "PLC功能1停機", "PLC功能2停機", "PLC功能3停機", "PLC功能4停機", "PLC功能5停機", "PLC功能6停機", "PLC功能7停機", "PLC功能8停機", "PLC功能9停機", "PLC功能10停機", "PLC功能11停機", "PLC功能12停機", _
                                    "PLC功能13停機", "PLC功能14停機", "PLC功能15停機", "PLC功能16停機", "輸入口1停機", "輸入口2停機", "輸入口3停機", "輸入口4停機", "輸入口5停機", "輸入口6停機", "輸入口7停機", "輸入口8停機", _
                                    "輸入口9停機", "輸入口10停機", "輸入口11停機", "輸入口12停機", "授權時間到停機", "變速箱超速停機", "變速箱欠速停機", "超流量報警停機", "維護1報警停機", "維護2報警停機", "維護3報警停機", "維護4報警停機", _
                                    "維護5報警停機", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "PLC功能17停機", "PLC功能18停機", "PLC功能19停機", "PLC功能20停機", _
                                    "保留", "擴展輸入模塊通信失敗", "AIN8通信失敗", "擴展輸出模塊通信失敗", "擴展輸入1報警停機", "擴展輸入2報警停機", "擴展輸入3報警停機", "擴展輸入4報警停機", "擴展輸入5報警停機", "擴展輸入6報警停機", "擴展輸入7報警停機", "擴展輸入8報警停機", _
                                    "擴展輸入9報警停機", "擴展輸入10報警停機", "擴展輸入11報警停機", "擴展輸入12報警停機", "擴展輸入13報警停機", "擴展輸入14報警停機", "擴展輸入15報警停機", "擴展輸入16報警停機", "保留", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留", "保留", "保留", "吸水泵起動失敗報警", "吸水泵故障停機報警"}

    ''' <summary>
    ''' English shutdown names with the same 176 positions as ShutDown_C.
    ''' </summary>
    Public ShutDown_E() As String = {"Emergency Stop", "Engine Over Speed", "Engine Under Speed", "Loss of Speed Signal", "Reserved", "Reserved", "Reserved", "Reserved", "Failed to Start", "Reserved", "Maintenance Over Time", "ECU Shutdown", _
                                    "Reserved", "Reserved", "Aux HighTemp Shutdown", "Aux Low OP Shutdown", "ECU Com Fail Shutdown", "High Temp Shutdown", "Low Temp Shutdown", "Reserved", "Reserved", "High OP Shutdown", "Low OP Shutdown", "Reserved", _
                                    "Config Sensor 1 Open", "Config Sensor 1 High", "Config Sensor 1 Low", "Reserved", "Config Sensor 2 Open", "Config Sensor 2 High", "Config Sensor 2 Low", "Reserved", "Config Sensor 3 Open", "Config Sensor 3 High", "Config Sensor 3 Low", "Reserved", _
                                    "Config Sensor 4 Open", "Config Sensor 4 High", "Config Sensor 4 Low", "Reserved", "Config Sensor 5 Open", "Config Sensor 5 High", "Config Sensor 5 Low", "Reserved", "Config Sensor 6 Open", "Config Sensor 6 High", "Config Sensor 6 Low", "Reserved", _
                                    "Config Sensor 7 Open", "Config Sensor 7 High", "Config Sensor 7 Low", "Reserved", "Config Sensor 8 Open", "Config Sensor 8 High", "Config Sensor 8 Low", "Reserved", "Config Sensor 9 Open", "Config Sensor 9 High", "Config Sensor 9 Low", "Reserved", _
                                    "Config Sensor 10 Open", "Config Sensor 10 High", "Config Sensor 10 Low", "Reserved", "AIN8 Sensor 1 Open", "AIN8 Sensor 1 High", "AIN8 Sensor 1 Low", "Reserved", "AIN8 Sensor 2 Open", "AIN8 Sensor 2 High", "AIN8 Sensor 2 Low", "Reserved", _
                                    "AIN8 Sensor 3 Open", "AIN8 Sensor 3 High", "AIN8 Sensor 3 Low", "Reserved", "AIN8 Sensor 4 Open", "AIN8 Sensor 4 High", "AIN8 Sensor 4 Low", "Reserved", "AIN8 Sensor 5 Open", "AIN8 Sensor 5 High", "AIN8 Sensor 5 Low", "Reserved", _
                                    "AIN8 Sensor 6 Open", "AIN8 Sensor 6 High", "AIN8 Sensor 6 Low", "Reserved", "AIN8 Sensor 7 Open", "AIN8 Sensor 7 High", "AIN8 Sensor 7 Low", "Reserved", "AIN8 Sensor 8 Open", "AIN8 Sensor 8 High", "AIN8 Sensor 8 Low", "Reserved", _
                                    "PLC Function1 Shut", "PLC Function2 Shut", "PLC Function3 Shut", "PLC Function4 Shut", "PLC Function5 Shut", "PLC Function6 Shut", "PLC Function7 Shut", "PLC Function8 Shut", "PLC Function9 Shut", "PLC Function10 Shut", "PLC Function11 Shut", "PLC Function12 Shut", _
                                    "PLC Function13 Shut", "PLC Function14 Shut", "PLC Function15 Shut", "PLC Function16 Shut", "Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Input 5 Shutdown", "Input 6 Shutdown", "Input 7 Shutdown", "Input 8 Shutdown", _
                                    "Input 9 Shutdown", "Input 10 Shutdown", "Input 11 Shutdown", "Input 12 Shutdown", "End Of The Mandate", "Gearbox Over speed", "Gearbox Under speed", "Over Flow Shutdown", "Maintain 1 Shutdown", "Maintain 2 Shutdown", "Maintain 3 Shutdown", "Maintain 4 Shutdown", _
                                    "Maintain 5 Shutdown", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "PLC Function17 Shut", "PLC Function18 Shut", "PLC Function19 Shut", "PLC Function20 Shut", _
                                    "Reserved", "EXP Input-Mod Com Fail", "AIN8 Com Fail", "EXP Output-Mod Com Fail", "EXP Input 1 Shutdown", "EXP Input 2 Shutdown", "EXP Input 3 Shutdown", "EXP Input 4 Shutdown", "EXP Input 5 Shutdown", "EXP Input 6 Shutdown", "EXP Input 7 Shutdown", "EXP Input 8 Shutdown", _
                                    "EXP Input 9 Shutdown", "EXP Input 10 Shutdown", "EXP Input 11 Shutdown", "EXP Input 12 Shutdown", "EXP Input 13 Shutdown", "EXP Input 14 Shutdown", "EXP Input 15 Shutdown", "EXP Input 16 Shutdown", "Reserved", "Reserved", "Reserved", "Reserved", _
                                    "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Suct Pump Crank Fail", "Suction Pump Fault"}

'散热停机
    Public CoolShutdown_C() As String = {"输入口1散热停机", "输入口2散热停机", "输入口3散热停机", "输入口4散热停机", "输入口5散热停机", "输入口6散热停机", "输入口7散热停机", "输入口8散热停机", "输入口9散热停机", "保留", "保留", "保留", _
                                        "PLC功能1散热停机", "PLC功能2散热停机", "PLC功能3散热停机", "PLC功能4散热停机", "PLC功能5散热停机", "PLC功能6散热停机", "PLC功能7散热停机", "PLC功能8散热停机", "PLC功能9散热停机", "PLC功能10散热停机", "PLC功能11散热停机", "PLC功能12散热停机", _
                                        "PLC功能13散热停机", "PLC功能14散热停机", "PLC功能15散热停机", "PLC功能16散热停机", "PLC功能17散热停机", "PLC功能18散热停机", "PLC功能19散热停机", "PLC功能20散热停机", "保留", "扩展输入模块通信失败", "扩展输出模块通信失败", "保留", _
                                        "保留", "保留", "扩展输入1散热停机", "扩展输入2散热停机", "扩展输入3散热停机", "扩展输入4散热停机", "扩展输入5散热停机", "扩展输入6散热停机", "扩展输入7散热停机", "扩展输入8散热停机", "扩展输入9散热停机", "扩展输入10散热停机", "扩展输入11散热停机", "扩展输入12散热停机", _
                                        "扩展输入13散热停机", "扩展输入14散热停机", "扩展输入15散热停机", "扩展输入16散热停机", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' CoolShutdown_C above, this list and CoolShutdown_E hold the cooling shutdown (trip) names,
    ''' 64 entries. Inputs 1 to 9 are at 0 to 8, PLC functions 1 to 20 at 12 to 31, and expansion
    ''' input and output module communication at 33 and 34. Expansion input n is at 37 + n, so
    ''' expansion input 5 is 42. All other positions are reserved and keep the later entries in
    ''' place.
    ''' </summary>
    Public CoolShutdown_TW() As String = {"輸入口1散熱停機", "輸入口2散熱停機", "輸入口3散熱停機", "輸入口4散熱停機", "輸入口5散熱停機", "輸入口6散熱停機", "輸入口7散熱停機", "輸入口8散熱停機", "輸入口9散熱停機", "保留", "保留", "保留", _
                                        "PLC功能1散熱停機", "PLC功能2散熱停機", "PLC功能3散熱停機", "PLC功能4散熱停機", "PLC功能5散熱停機", "PLC功能6散熱停機", "PLC功能7散熱停機", "PLC功能8散熱停機", "PLC功能9散熱停機", "PLC功能10散熱停機", "PLC功能11散熱停機", "PLC功能12散熱停機", _
                                        "PLC功能13散熱停機", "PLC功能14散熱停機", "PLC功能15散熱停機", "PLC功能16散熱停機", "PLC功能17散熱停機", "PLC功能18散熱停機", "PLC功能19散熱停機", "PLC功能20散熱停機", "保留", "擴展輸入模塊通信失敗", "擴展輸出模塊通信失敗", "保留", _
                                        "保留", "保留", "擴展輸入1散熱停機", "擴展輸入2散熱停機", "擴展輸入3散熱停機", "擴展輸入4散熱停機", "擴展輸入5散熱停機", "擴展輸入6散熱停機", "擴展輸入7散熱停機", "擴展輸入8散熱停機", "擴展輸入9散熱停機", "擴展輸入10散熱停機", "擴展輸入11散熱停機", "擴展輸入12散熱停機", _
                                        "擴展輸入13散熱停機", "擴展輸入14散熱停機", "擴展輸入15散熱停機", "擴展輸入16散熱停機", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English cooling shutdown names with the same 64 positions as CoolShutdown_C.
    ''' </summary>
    Public CoolShutdown_E() As String = {"Aux Input 1 TRIP", "Aux Input 2 TRIP", "Aux Input 3 TRIP", "Aux Input 4 TRIP", "Aux Input 5 TRIP", "Aux Input 6 TRIP", "Aux Input 7 TRIP", "Aux Input 8 TRIP", "Aux Input 9 TRIP", "Reserved", "Reserved", "Reserved", _
                                        "PLC Function1 Trip", "PLC Function2 Trip", "PLC Function3 Trip", "PLC Function4 Trip", "PLC Function5 Trip", "PLC Function6 Trip", "PLC Function7 Trip", "PLC Function8 Trip", "PLC Function9 Trip", "PLC Function10 Trip", "PLC Function11 Trip", "PLC Function12 Trip", _
                                        "PLC Function13 Trip", "PLC Function14 Trip", "PLC Function15 Trip", "PLC Function16 Trip", "PLC Function17 Trip", "PLC Function18 Trip", "PLC Function19 Trip", "PLC Function20 Trip", "Reserved", "EXP Input-Mod Com Fail", "EXP Output-Mod Com Fail", "Reserved", _
                                        "Reserved", "Reserved", "EXP Input 1 TRIP", "EXP Input 2 TRIP", "EXP Input 3 TRIP", "EXP Input 4 TRIP", "EXP Input 5 TRIP", "EXP Input 6 TRIP", "EXP Input 7 TRIP", "EXP Input 8 TRIP", "EXP Input 9 TRIP", "EXP Input 10 TRIP", "EXP Input 11 TRIP", "EXP Input 12 TRIP", _
                                        "EXP Input 13 TRIP", "EXP Input 14 TRIP", "EXP Input 15 TRIP", "EXP Input 16 TRIP", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

'故障怠速
    Public FaultIdle_C() As String = {"保留", "保留", "保留", "保留", "输入口1故障怠速", "输入口2故障怠速", "输入口3故障怠速", "输入口4故障怠速", "输入口5故障怠速", "输入口6故障怠速", "输入口7故障怠速", "输入口8故障怠速", _
                                    "输入口9故障怠速", "输入口10故障怠速", "扩展输入模块通信失败", "扩展输出模块通信失败", "扩展输入口1故障怠速", "扩展输入口2故障怠速", "扩展输入口3故障怠速", "扩展输入口4故障怠速", "扩展输入口5故障怠速", "扩展输入口6故障怠速", "扩展输入口7故障怠速", "扩展输入口8故障怠速", _
                                    "扩展输入口9故障怠速", "扩展输入口10故障怠速", "扩展输入口11故障怠速", "扩展输入口12故障怠速", "扩展输入口13故障怠速", "扩展输入口14故障怠速", "扩展输入口15故障怠速", "扩展输入口16故障怠速", "PLC功能1故障怠速", "PLC功能2故障怠速", "PLC功能3故障怠速", "PLC功能4故障怠速", _
                                    "PLC功能5故障怠速", "PLC功能6故障怠速", "PLC功能7故障怠速", "PLC功能8故障怠速", "PLC功能9故障怠速", "PLC功能10故障怠速", "PLC功能11故障怠速", "PLC功能12故障怠速", "PLC功能13故障怠速", "PLC功能14故障怠速", "PLC功能15故障怠速", "PLC功能16故障怠速", _
                                    "PLC功能17故障怠速", "PLC功能18故障怠速", "PLC功能19故障怠速", "PLC功能20故障怠速", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' FaultIdle_C above, this list and FaultIdle_E hold the fault idle names, 64 entries. The
    ''' first four slots are reserved, so input n is at n + 3: input 1 is 4 and input 9 is 12.
    ''' Expansion input n is at 15 + n (16 to 31), PLC function n at 31 + n (32 to 51), and 52 to 63
    ''' are reserved. The same source has a different index in each of the three 64-entry lists
    ''' (CoolShutdown, FaultIdle, Indicate), so an index from one cannot be shown with another.
    ''' </summary>
    Public FaultIdle_TW() As String = {"保留", "保留", "保留", "保留", "輸入口1故障怠速", "輸入口2故障怠速", "輸入口3故障怠速", "輸入口4故障怠速", "輸入口5故障怠速", "輸入口6故障怠速", "輸入口7故障怠速", "輸入口8故障怠速", _
                                    "輸入口9故障怠速", "輸入口10故障怠速", "擴展輸入模塊通信失敗", "擴展輸出模塊通信失敗", "擴展輸入口1故障怠速", "擴展輸入口2故障怠速", "擴展輸入口3故障怠速", "擴展輸入口4故障怠速", "擴展輸入口5故障怠速", "擴展輸入口6故障怠速", "擴展輸入口7故障怠速", "擴展輸入口8故障怠速", _
                                    "擴展輸入口9故障怠速", "擴展輸入口10故障怠速", "擴展輸入口11故障怠速", "擴展輸入口12故障怠速", "擴展輸入口13故障怠速", "擴展輸入口14故障怠速", "擴展輸入口15故障怠速", "擴展輸入口16故障怠速", "PLC功能1故障怠速", "PLC功能2故障怠速", "PLC功能3故障怠速", "PLC功能4故障怠速", _
                                    "PLC功能5故障怠速", "PLC功能6故障怠速", "PLC功能7故障怠速", "PLC功能8故障怠速", "PLC功能9故障怠速", "PLC功能10故障怠速", "PLC功能11故障怠速", "PLC功能12故障怠速", "PLC功能13故障怠速", "PLC功能14故障怠速", "PLC功能15故障怠速", "PLC功能16故障怠速", _
                                    "PLC功能17故障怠速", "PLC功能18故障怠速", "PLC功能19故障怠速", "PLC功能20故障怠速", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English fault idle names with the same 64 positions as FaultIdle_C.
    ''' </summary>
    Public FaultIdle_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Aux Input 1 Idle", "Aux Input 2 Idle", "Aux Input 3 Idle", "Aux Input 4 Idle", "Aux Input 5 Idle", "Aux Input 6 Idle", "Aux Input 7 Idle", "Aux Input 8 Idle", _
                                      "Aux Input 9 Idle", "Aux Input 10 Idle", "EXP Input Com Fail", "EXP Outpu Com Fail", "EXP Input 1 Idle", "EXP Input 2 Idle", "EXP Input 3 Idle", "EXP Input 4 Idle", "EXP Input 5 Idle", "EXP Input 6 Idle", "EXP Input 7 Idle", "EXP Input 8 Idle", _
                                      "EXP Input 9 Idle", "EXP Input 10 Idle", "EXP Input 11 Idle", "EXP Input 12 Idle", "EXP Input 13 Idle", "EXP Input 14 Idle", "EXP Input 15 Idle", "EXP Input 16 Idle", "PLC Function1 Idle", "PLC Function2 Idle", "PLC Function3 Idle", "PLC Function4 Idle", _
                                      "PLC Function5 Idle", "PLC Function6 Idle", "PLC Function7 Idle", "PLC Function8 Idle", "PLC Function9 Idle", "PLC Function10 Idle", "PLC Function11 Idle", "PLC Function12 Idle", "PLC Function13 Idle", "PLC Function14 Idle", "PLC Function15 Idle", "PLC Function16 Idle", _
                                      "PLC Function17 Idle", "PLC Function18 Idle", "PLC Function19 Idle", "PLC Function20 Idle", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                      "Reserved", "Reserved", "Reserved", "Reserved"}

'指示
    Public Indicate_C() As String = {"禁止报警停机指示", "维护时间到指示", "在不开机时间内", "保留", "扩展输入模块通信失败", "扩展输出模块通信失败", "PLC功能1指示", "PLC功能2指示", "PLC功能3指示", "PLC功能4指示", "PLC功能5指示", "PLC功能6指示", _
                                    "PLC功能7指示", "PLC功能8指示", "PLC功能9指示", "PLC功能10指示", "扩展输入1指示", "扩展输入2指示", "扩展输入3指示", "扩展输入4指示", "扩展输入5指示", "扩展输入6指示", "扩展输入7指示", "扩展输入8指示", "扩展输入9指示", "扩展输入10指示", "扩展输入11指示", "扩展输入12指示", "扩展输入13指示", "扩展输入14指示", "扩展输入15指示", "扩展输入16指示", _
                                    "输入口1指示", "输入口2指示", "输入口3指示", "输入口4指示", "输入口5指示", "输入口6指示", "输入口7指示", "输入口8指示", "输入口9指示", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留", "维护1指示", "维护2指示", "维护3指示", "维护4指示", "维护5指示", "保留", "PLC功能11指示", "PLC功能12指示", _
                                    "PLC功能13指示", "PLC功能14指示", "PLC功能15指示", "PLC功能16指示", "PLC功能17指示", "PLC功能18指示", "PLC功能19指示", "PLC功能20指示"}
    ''' <summary>
    ''' Indicate_C above, this list and Indicate_E hold the indication names, 64 entries. PLC
    ''' functions are split in two: 1 to 10 at 6 to 15 and 11 to 20 at 54 to 63. So PLC function n
    ''' is at 5 + n for n up to 10 and at 43 + n above that; for example, function 12 is 55.
    ''' Expansion inputs 1 to 16 are at 16 to 31, inputs 1 to 9 at 32 to 40, and maintenance 1 to 5
    ''' at 48 to 52.
    ''' </summary>
    Public Indicate_TW() As String = {"禁止報警停機指示", "維護時間到指示", "在不開機時間內", "保留", "擴展輸入模塊通信失敗", "擴展輸出模塊通信失敗", "PLC功能1指示", "PLC功能2指示", "PLC功能3指示", "PLC功能4指示", "PLC功能5指示", "PLC功能6指示", _
                                    "PLC功能7指示", "PLC功能8指示", "PLC功能9指示", "PLC功能10指示", "擴展輸入1指示", "擴展輸入2指示", "擴展輸入3指示", "擴展輸入4指示", "擴展輸入5指示", "擴展輸入6指示", "擴展輸入7指示", "擴展輸入8指示", "擴展輸入9指示", "擴展輸入10指示", "擴展輸入11指示", "擴展輸入12指示", "擴展輸入13指示", "擴展輸入14指示", "擴展輸入15指示", "擴展輸入16指示", _
                                    "輸入口1指示", "輸入口2指示", "輸入口3指示", "輸入口4指示", "輸入口5指示", "輸入口6指示", "輸入口7指示", "輸入口8指示", "輸入口9指示", "保留", "保留", "保留", _
                                    "保留", "保留", "保留", "保留", "維護1指示", "維護2指示", "維護3指示", "維護4指示", "維護5指示", "保留", "PLC功能11指示", "PLC功能12指示", _
                                    "PLC功能13指示", "PLC功能14指示", "PLC功能15指示", "PLC功能16指示", "PLC功能17指示", "PLC功能18指示", "PLC功能19指示", "PLC功能20指示"}
    ''' <summary>
    ''' English indication names with the same 64 positions as Indicate_C. Inputs 1 to 9 read "Aux
    ''' Input n Active" here.
    ''' </summary>
    Public Indicate_E() As String = {"Inhibit Alarm Stop", "Maintain Over Time", "During Inhibit Start", "Reserved", "EXP Input Com Fail", "EXP Output Com Fail", "PLC Fun.1 Indicate", "PLC Fun.2 Indicate", "PLC Fun.3 Indicate", "PLC Fun.4 Indicate", "PLC Fun.5 Indicate", "PLC Fun.6 Indicate", _
                                   "PLC Fun.7 Indicate", "PLC Fun.8 Indicate", "PLC Fun.9 Indicate", "PLC Fun.10 Indicate", "EXP Input 1 Indicate", "EXP Input 2 Indicate", "EXP Input 3 Indicate", "EXP Input 4 Indicate", "EXP Input 5 Indicate", "EXP Input 6 Indicate", "EXP Input 7 Indicate", "EXP Input 8 Indicate", _
                                   "EXP Input 9 Indicate", "EXP Input10 Indicate", "EXP Input11 Indicate", "EXP Input12 Indicate", "EXP Input13 Indicate", "EXP Input14 Indicate", "EXP Input15 Indicate", "EXP Input16 Indicate", "Aux Input 1 Active", "Aux Input 2 Active", "Aux Input 3 Active", "Aux Input 4 Active", _
                                   "Aux Input 5 Active", "Aux Input 6 Active", "Aux Input 7 Active", "Aux Input 8 Active", "Aux Input 9 Active", "Reserved", "Reserved", "Reserved", _
                                   "Reserved", "Reserved", "Reserved", "Reserved", "Maintain 1 Indicate", "Maintain 2 Indicate", "Maintain 3 Indicate", "Maintain 4 Indicate", "Maintain 5 Indicate", "Reserved", "PLC Fun.11 Indicate", "PLC Fun.12 Indicate", _
                                   "PLC Fun.13 Indicate", "PLC Fun.14 Indicate", "PLC Fun.15 Indicate", "PLC Fun.16 Indicate", "PLC Fun.17 Indicate", "PLC Fun.18 Indicate", "PLC Fun.19 Indicate", "PLC Fun.20 Indicate"}

'警告
    Public Warn_C() As String = {"发动机超速警告", "发动机欠速警告", "速度信号丢失警告", "请手动再生", "保留", "保留", "保留", "保留", "停机失败警告", "充电失败警告", "电池1过压警告", "电池1欠压警告", _
                        "维护时间到警告", "电池1通信失败", "电池2通信失败", "ECU警告", "保留", "发动机温度高警告", "发动机温度低警告", "保留", "保留", "发动机油压高警告", "发动机油压低警告", "保留", _
                        "可编程传感器1开路", "可编程传感器1高", "可编程传感器1低", "可编程传感器1错误", "可编程传感器2开路", "可编程传感器2高", "可编程传感器2低", "可编程传感器2错误", "可编程传感器3开路", "可编程传感器3高", "可编程传感器3低", "可编程传感器3错误", _
                        "可编程传感器4开路", "可编程传感器4高", "可编程传感器4低", "可编程传感器4错误", "可编程传感器5开路", "可编程传感器5高", "可编程传感器5低", "可编程传感器5错误", "可编程传感器6开路", "可编程传感器6高", "可编程传感器6低", "可编程传感器6错误", _
                        "可编程传感器7开路", "可编程传感器7高", "可编程传感器7低", "可编程传感器7错误", "可编程传感器8开路", "可编程传感器8高", "可编程传感器8低", "可编程传感器8错误", "可编程传感器9开路", "可编程传感器9高", "可编程传感器9低", "可编程传感器9错误", _
                        "可编程传感器10开路", "可编程传感器10高", "可编程传感器10低", "可编程传感器10错误", "AIN8传感器1开路", "AIN8传感器1高警告", "AIN8传感器1低警告", "保留", "AIN8传感器2开路", "AIN8传感器2高警告", "AIN8传感器2低警告", "保留", _
                                        "AIN8传感器3开路", "AIN8传感器3高警告", "AIN8传感器3低警告", "保留", "AIN8传感器4开路", "AIN8传感器4高警告", "AIN8传感器4低警告", "保留", "AIN8传感器5开路", "AIN8传感器5高警告", "AIN8传感器5低警告", "保留", _
                                        "AIN8传感器6开路", "AIN8传感器6高警告", "AIN8传感器6低警告", "保留", "AIN8传感器7开路", "AIN8传感器7高警告", "AIN8传感器7低警告", "保留", "AIN8传感器8开路", "AIN8传感器8高警告", "AIN8传感器8低警告", "保留", _
                        "扩展输入1警告", "扩展输入2警告", "扩展输入3警告", "扩展输入4警告", "扩展输入5警告", "扩展输入6警告", "扩展输入7警告", "扩展输入8警告", "扩展输入9警告", "扩展输入10警告", "扩展输入11警告", "扩展输入12警告", _
                        "扩展输入13警告", "扩展输入14警告", "扩展输入15警告", "扩展输入16警告", "PLC功能1警告", "PLC功能2警告", "PLC功能3警告", "PLC功能4警告", "PLC功能5警告", "PLC功能6警告", "PLC功能7警告", "PLC功能8警告", _
                        "PLC功能9警告", "PLC功能10警告", "PLC功能11警告", "PLC功能12警告", "PLC功能13警告", "PLC功能14警告", "PLC功能15警告", "PLC功能16警告", "PLC功能17警告", "PLC功能18警告", "PLC功能19警告", "PLC功能20警告", _
                        "保留", "保留", "变速箱超速警告", "变速箱欠速警告", "超流量警告", "电池2过压警告", "电池2欠压警告", "授权时间到警告", "空载压力高警告", "扩展输入模块通信失败", "扩展输出模块通信失败", "AIN8通信失败", _
                        "输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "输入口6警告", "输入口7警告", "输入口8警告", "输入口9警告", "保留", "保留", "保留", _
                        "保留", "保留", "保留", "保留", "维护1警告", "维护2警告", "维护3警告", "维护4警告", "维护5警告", "保留", "保留", "保留", _
                        "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' Warn_C above, this list and Warn_E hold the warning names, 176 entries, the same count as
    ''' ShutDown. The sensor blocks sit at the same indices as in ShutDown: programmable sensor n
    ''' from 24 + 4 * (n - 1), AIN8 sensor n from 64 + 4 * (n - 1). For programmable sensors the
    ''' fourth slot here is a sensor error entry, not reserved; for AIN8 it stays reserved.
    ''' </summary>
    Public Warn_TW() As String = {"發動機超速警告", "發動機欠速警告", "速度信號丟失警告", "請手動再生", "保留", "保留", "保留", "保留", "停機失敗警告", "充電失敗警告", "電池1過壓警告", "電池1欠壓警告", _
                        "維護時間到警告", "電池1通信失敗", "電池2通信失敗", "ECU警告", "保留", "發動機溫度高警告", "發動機溫度低警告", "保留", "保留", "發動機油壓高警告", "發動機油壓低警告", "保留", _
                        "可編程傳感器1開路", "可編程傳感器1高", "可編程傳感器1低", "可編程傳感器1錯誤", "可編程傳感器2開路", "可編程傳感器2高", "可編程傳感器2低", "可編程傳感器2錯誤", "可編程傳感器3開路", "可編程傳感器3高", "可編程傳感器3低", "可編程傳感器3錯誤", _
                        "可編程傳感器4開路", "可編程傳感器4高", "可編程傳感器4低", "可編程傳感器4錯誤", "可編程傳感器5開路", "可編程傳感器5高", "可編程傳感器5低", "可編程傳感器5錯誤", "可編程傳感器6開路", "可編程傳感器6高", "可編程傳感器6低", "可編程傳感器6錯誤", _
                        "可編程傳感器7開路", "可編程傳感器7高", "可編程傳感器7低", "可編程傳感器7錯誤", "可編程傳感器8開路", "可編程傳感器8高", "可編程傳感器8低", "可編程傳感器8錯誤", "可編程傳感器9開路", "可編程傳感器9高", "可編程傳感器9低", "可編程傳感器9錯誤", _
                        "可編程傳感器10開路", "可編程傳感器10高", "可編程傳感器10低", "可編程傳感器10錯誤", "AIN8傳感器1開路", "AIN8傳感器1高警告", "AIN8傳感器1低警告", "保留", "AIN8傳感器2開路", "AIN8傳感器2高警告", "AIN8傳感器2低警告", "保留", _
                                        "AIN8傳感器3開路", "AIN8傳感器3高警告", "AIN8傳感器3低警告", "保留", "AIN8傳感器4開路", "AIN8傳感器4高警告", "AIN8傳感器4低警告", "保留", "AIN8傳感器5開路", "AIN8傳感器5高警告", "AIN8傳感器5低警告", "保留", _
                                        "AIN8傳感器6開路", "AIN8傳感器6高警告", "AIN8傳感器6低警告", "保留", "AIN8傳感器7開路", "AIN8傳感器7高警告", "AIN8傳感器7低警告", "保留", "AIN8傳感器8開路", "AIN8傳感器8高警告", "AIN8傳感器8低警告", "保留", _
                        "擴展輸入1警告", "擴展輸入2警告", "擴展輸入3警告", "擴展輸入4警告", "擴展輸入5警告", "擴展輸入6警告", "擴展輸入7警告", "擴展輸入8警告", "擴展輸入9警告", "擴展輸入10警告", "擴展輸入11警告", "擴展輸入12警告", _
                        "擴展輸入13警告", "擴展輸入14警告", "擴展輸入15警告", "擴展輸入16警告", "PLC功能1警告", "PLC功能2警告", "PLC功能3警告", "PLC功能4警告", "PLC功能5警告", "PLC功能6警告", "PLC功能7警告", "PLC功能8警告", _
                        "PLC功能9警告", "PLC功能10警告", "PLC功能11警告", "PLC功能12警告", "PLC功能13警告", "PLC功能14警告", "PLC功能15警告", "PLC功能16警告", "PLC功能17警告", "PLC功能18警告", "PLC功能19警告", "PLC功能20警告", _
                        "保留", "保留", "變速箱超速警告", "變速箱欠速警告", "超流量警告", "電池2過壓警告", "電池2欠壓警告", "授權時間到警告", "空載壓力高警告", "擴展輸入模塊通信失敗", "擴展輸出模塊通信失敗", "AIN8通信失敗", _
                        "輸入口1警告", "輸入口2警告", "輸入口3警告", "輸入口4警告", "輸入口5警告", "輸入口6警告", "輸入口7警告", "輸入口8警告", "輸入口9警告", "保留", "保留", "保留", _
                        "保留", "保留", "保留", "保留", "維護1警告", "維護2警告", "維護3警告", "維護4警告", "維護5警告", "保留", "保留", "保留", _
                        "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English warning names with the same 176 positions as Warn_C.
    ''' </summary>
    Public Warn_E() As String = {"Over Speed Warn", "Under Speed Warn", "Loss of Speed Signal", "Force Regen", "Reserved", "Reserved", "Reserved", "Reserved", "Failed to Stop", "Charge Alt Fail", "Battery 1 High Volt. ", "Battery 1 Low Volt.", _
                       "Maintenance OverTime", "Battery 1 Comm Fail ", "Battery 2 Comm Fail ", "ECU Warn", "Reserved", "High Temp Warn", "Low Temp Warn", "Reserved", "Reserved", "High OP Warn", "Low OP Warn", "Reserved", _
                       "Config Sensor 1 Open", "Config Sensor 1 High", "Config Sensor 1 Low", "Config Sensor 1 Err", "Config Sensor 2 Open", "Config Sensor 2 High", "Config Sensor 2 Low", "Config Sensor 2 Err", "Config Sensor 3 Open", "Config Sensor 3 High", "Config Sensor 3 Low", "Config Sensor 3 Err", _
                       "Config Sensor 4 Open", "Config Sensor 4 High", "Config Sensor 4 Low", "Config Sensor 4 Err", "Config Sensor 5 Open", "Config Sensor 5 High", "Config Sensor 5 Low", "Config Sensor 5 Err", "Config Sensor 6 Open", "Config Sensor 6 High", "Config Sensor 6 Low", "Config Sensor 6 Err", _
                       "Config Sensor 7 Open", "Config Sensor 7 High", "Config Sensor 7 Low", "Config Sensor 7 Err", "Config Sensor 8 Open", "Config Sensor 8 High", "Config Sensor 8 Low", "Config Sensor 8 Err", "Config Sensor 9 Open", "Config Sensor 9 High", "Config Sensor 9 Low", "Config Sensor 9 Err", _
                       "Config Sensor10 Open", "Config Sensor10 High", "Config Sensor10 Low", "Config Sensor10 Err", "AIN8 Sensor 1 Open", "AIN8 Sensor 1 High", "AIN8 Sensor 1 Low", "Reserved", "AIN8 Sensor 2 Open", "AIN8 Sensor 2 High", "AIN8 Sensor 2 Low", "Reserved", _
                                        "AIN8 Sensor 3 Open", "AIN8 Sensor 3 High", "AIN8 Sensor 3 Low", "Reserved", "AIN8 Sensor 4 Open", "AIN8 Sensor 4 High", "AIN8 Sensor 4 Low", "Reserved", "AIN8 Sensor 5 Open", "AIN8 Sensor 5 High", "AIN8 Sensor 5 Low", "Reserved", _
                                        "AIN8 Sensor 6 Open", "AIN8 Sensor 6 High", "AIN8 Sensor 6 Low", "Reserved", "AIN8 Sensor 7 Open", "AIN8 Sensor 7 High", "AIN8 Sensor 7 Low", "Reserved", "AIN8 Sensor 8 Open", "AIN8 Sensor 8 High", "AIN8 Sensor 8 Low", "Reserved", _
                        "EXP Input 1 Warn", "EXP Input 2 Warn", "EXP Input 3 Warn", "EXP Input 4 Warn", "EXP Input 5 Warn", "EXP Input 6 Warn", "EXP Input 7 Warn", "EXP Input 8 Warn", "EXP Input 9 Warn", "EXP Input 10 Warn", "EXP Input 11 Warn", "EXP Input 12 Warn", _
                        "EXP Input 13 Warn", "EXP Input 14 Warn", "EXP Input 15 Warn", "EXP Input 16 Warn", "PLC Function1 Warn", "PLC Function2 Warn", "PLC Function3 Warn", "PLC Function4 Warn", "PLC Function5 Warn", "PLC Function6 Warn", "PLC Function7 Warn", "PLC Function8 Warn", _
                        "PLC Function9 Warn", "PLC Function10 Warn", "PLC Function11 Warn", "PLC Function12 Warn", "PLC Function13 Warn", "PLC Function14 Warn", "PLC Function15 Warn", "PLC Function16 Warn", "PLC Function17 Warn", "PLC Function18 Warn", "PLC Function19 Warn", "PLC Function20 Warn", _
                         "Reserved", "Reserved", "Gearbox Over Speed", "Gearbox Under Speed", "Over Flow Warn", "Battery 2 High Volt. ", "Battery 2 Low Volt.", "End Of The Mandate", "NoLoad HighPressWarn", "EXP Input Com Fail", "EXP Output Com Fail", "AIN8 Com Fail", _
                        "Aux Input 1 Warn", "Aux Input 2 Warn", "Aux Input 3 Warn", "Aux Input 4 Warn", "Aux Input 5 Warn", "Aux Input 6 Warn", "Aux Input 7 Warn", "Aux Input 8 Warn", "Aux Input 9 Warn", "Reserved", "Reserved", "Reserved", _
                        "Reserved", "Reserved", "Reserved", "Reserved", "Maintain 1 Warn", "Maintain 2 Warn", "Maintain 3 Warn", "Maintain 4 Warn", "Maintain 5 Warn", "Reserved", "Reserved", "Reserved", _
                        "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' This is a numbering of its own, separate from ShutDown and Warn. It also holds generator,
    ''' mains and breaker alarms that appear in no other list in this module. Indices 0 to 3
    ''' (emergency stop, overspeed, underspeed, loss of speed signal) and 8 (fail to start) match
    ''' ShutDown; the rest do not.
    ''' </summary>
    Public AlarmStr_C() As String = {"紧急停机报警", "超速报警", "欠速报警", "速度信号丢失", "发电过频", "发电欠频", "发电过压", "发电欠压", "起动失败报警", "发电过流", "电流不平衡", "接地故障", _
                                     "逆功率报警", "过功率报警", "失磁故障", "ECU通信失败", "ECU报警", "温度高输入报警", "油压低输入报警", "保留", "保留", "保留", "保留", "温度传感器开路", _
                                        "发动机温度高", "发动机温度低", "温度传感器错误", "油压传感器开路", "油压高", "油压低", "油压传感器错误", "燃油位传感器开路", "燃油位高", "燃油位低", "燃油位传感器错误", "可编程传感器1开路", _
                                        "可编程传感器1高", "可编程传感器1低", "可编程传感器1错误", "可编程传感器2开路", "可编程传感器2高", "可编程传感器2低", "可编程传感器2错误", "停机失败", "充电失败", "电池过压", "电池欠压", "同步失败", _
                                        "保留", "保留", "保留", "电压不同步", "频率不同步", "相位不同步", "市电开关报警", "发电开关报警", "市电合闸失败", "发电合闸失败", "市电分闸失败", "发电分闸失败", _
                                        "市电过频", "市电欠频", "市电过压", "市电欠压", "保留", "保留", "保留", "保留", "维护1时间到", "维护2时间到", "维护3时间到", "水位低报警", _
                                        "爆震报警", "燃气泄漏报警", "发电逆相序", "发电缺相", "保留", "保留", "保留", "开关转换失败", "开关量输入口1", "开关量输入口2", "开关量输入口3", "开关量输入口4", _
                                        "开关量输入口5", "开关量输入口6", "开关量输入口7", "开关量输入口8", "开关量输入口9", "开关量输入口10", "开关量输入口11", "开关量输入口12", "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", _
                                        "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", "PLC功能15", "PLC功能16", _
                                        "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", "DIN16通信失败", "DIN16输入1", "DIN16输入2", "DIN16输入3", "DIN16输入4", "DIN16输入5", "DIN16输入6", "DIN16输入7", _
                                        "DIN16输入8", "DIN16输入9", "DIN16输入10", "DIN16输入11", "DIN16输入12", "DIN16输入13", "DIN16输入14", "DIN16输入15", "DIN16输入16", "DOUT16通信失败", "AIN24 1通信失败", "AIN24 1缸温高", _
                                     "AIN24 1排温高", "AIN24 1缸温差大", "AIN24 1传感器15开路", "AIN24 1传感器15高", "AIN24 1传感器15低", "AIN24 1传感器16开路", "AIN24 1传感器16高", "AIN24 1传感器16低", "AIN24 1传感器17开路", "AIN24 1传感器17高", "AIN24 1传感器17低", "AIN24 1传感器18开路", _
                                     "AIN24 1传感器18高", "AIN24 1传感器18低", "AIN24 1传感器19开路", "AIN24 1传感器19高", "AIN24 1传感器19低", "AIN24 1传感器20开路", "AIN24 1传感器20高", "AIN24 1传感器20低", "AIN24 1传感器21开路", "AIN24 1传感器21高", "AIN24 1传感器21低", "AIN24 1传感器22开路", _
                                     "AIN24 1传感器22高", "AIN24 1传感器22低", "AIN24 1传感器23开路", "AIN24 1传感器23高", "AIN24 1传感器23低", "AIN24 1传感器24开路", "AIN24 1传感器24高", "AIN24 1传感器24低", "AIN24 2通信失败", "AIN24 2缸温高", "AIN24 2排温高", "AIN24 2缸温差大", _
                                     "AIN24 2传感器15开路", "AIN24 2传感器15高", "AIN24 2传感器15低", "AIN24 2传感器16开路", "AIN24 2传感器16高", "AIN24 2传感器16低", "AIN24 2传感器17开路", "AIN24 2传感器17高", "AIN24 2传感器17低", "AIN24 2传感器18开路", "AIN24 2传感器18高", "AIN24 2传感器18低", _
                                     "AIN24 2传感器19开路", "AIN24 2传感器19高", "AIN24 2传感器19低", "AIN24 2传感器20开路", "AIN24 2传感器20高", "AIN24 2传感器20低", "AIN24 2传感器21开路", "AIN24 2传感器21高", "AIN24 2传感器21低", "AIN24 2传感器22开路", "AIN24 2传感器22高", "AIN24 2传感器22低", _
                                     "AIN24 2传感器23开路", "AIN24 2传感器23高", "AIN24 2传感器23低", "AIN24 2传感器24开路", "AIN24 2传感器24高", "AIN24 2传感器24低", "功率因数低", "波形失真度高", "发电电压不平衡", "AIN8通信失败", _
                                        "AIN8传感器1开路", "AIN8传感器1高", "AIN8传感器1低", "AIN8传感器2开路", "AIN8传感器2高", "AIN8传感器2低", "AIN8传感器3开路", "AIN8传感器3高", "AIN8传感器3低", "AIN8传感器4开路", "AIN8传感器4高", "AIN8传感器4低", _
                                        "AIN8传感器5开路", "AIN8传感器5高", "AIN8传感器5低", "AIN8传感器6开路", "AIN8传感器6高", "AIN8传感器6低", "AIN8传感器7开路", "AIN8传感器7高", "AIN8传感器7低", "AIN8传感器8开路", "AIN8传感器8高", "AIN8传感器8低", _
                                        "可编程传感器3开路", "可编程传感器3高", "可编程传感器3低", "可编程传感器3错误", "燃料堵塞报警", "增压温度高报警", "燃油温度高报警", "保留", "循环开机通信失败", "保留", "保留", "SGE02-4G通信失败", _
                                        "保留", "保留", "AIN16M02 1通信失败", "AIN16 1传感器1开路", "AIN16 1传感器1高", "AIN16 1传感器1低", "AIN16 1传感器2开路", "AIN16 1传感器2高", "AIN16 1传感器2低", "AIN16 1传感器3开路", "AIN16 1传感器3高", "AIN16 1传感器3低", _
                                        "AIN16 1传感器4开路", "AIN16 1传感器4高", "AIN16 1传感器4低", "AIN16 1传感器5开路", "AIN16 1传感器5高", "AIN16 1传感器5低", "AIN16 1传感器6开路", "AIN16 1传感器6高", "AIN16 1传感器6低", "AIN16 1传感器7开路", "AIN16 1传感器7高", "AIN16 1传感器7低", _
                                        "AIN16 1传感器8开路", "AIN16 1传感器8高", "AIN16 1传感器8低", "AIN16 1传感器9开路", "AIN16 1传感器9高", "AIN16 1传感器9低", "AIN16 1传感器10开路", "AIN16 1传感器10高", "AIN16 1传感器10低", "AIN16 1传感器K1开路", "AIN16 1传感器K1高", "AIN16 1传感器K1低", _
                                        "AIN16 1传感器K2开路", "AIN16 1传感器K2高", "AIN16 1传感器K2低", "AIN16M02 2通信失败", "AIN16 2传感器1开路", "AIN16 2传感器1高", "AIN16 2传感器1低", "AIN16 2传感器2开路", "AIN16 2传感器2高", "AIN16 2传感器2低", "AIN16 2传感器3开路", "AIN16 2传感器3高", "AIN16 2传感器3低", _
                                        "AIN16 2传感器4开路", "AIN16 2传感器4高", "AIN16 2传感器4低", "AIN16 2传感器5开路", "AIN16 2传感器5高", "AIN16 2传感器5低", "AIN16 2传感器6开路", "AIN16 2传感器6高", "AIN16 2传感器6低", "AIN16 2传感器7开路", "AIN16 2传感器7高", "AIN16 2传感器7低", _
                                        "AIN16 2传感器8开路", "AIN16 2传感器8高", "AIN16 2传感器8低", "AIN16 2传感器9开路", "AIN16 2传感器9高", "AIN16 2传感器9低", "AIN16 2传感器10开路", "AIN16 2传感器10高", "AIN16 2传感器10低", "AIN16 2传感器K1开路", "AIN16 2传感器K1高", "AIN16 2传感器K1低", _
                                        "AIN16 2传感器K2开路", "AIN16 2传感器K2高", "AIN16 2传感器K2低", "BAC150CAN通信失败", "保留", "保留", "保留", "保留", "保留"}


    ''' <summary>
    ''' Traditional Chinese copy of AlarmStr_C with the same positions, so it can be checked entry
    ''' by entry against the Chinese list.
    ''' </summary>
    Public AlarmStr_TW() As String = {"緊急停機報警", "超速報警", "欠速報警", "速度信號丟失", "發電過頻", "發電欠頻", "發電過壓", "發電欠壓", "起動失敗報警", "發電過流", "電流不平衡", "接地故障", _
                                     "逆功率報警", "過功率報警", "失磁故障", "ECU通信失敗", "ECU報警", "溫度高輸入報警", "油壓低輸入報警", "保留", "保留", "保留", "保留", "溫度傳感器開路", _
                                        "發動機溫度高", "發動機溫度低", "溫度傳感器錯誤", "油壓傳感器開路", "油壓高", "油壓低", "油壓傳感器錯誤", "燃油位傳感器開路", "燃油位高", "燃油位低", "燃油位傳感器錯誤", "可編程傳感器1開路", _
                                        "可編程傳感器1高", "可編程傳感器1低", "可編程傳感器1錯誤", "可編程傳感器2開路", "可編程傳感器2高", "可編程傳感器2低", "可編程傳感器2錯誤", "停機失敗", "充電失敗", "電池過壓", "電池欠壓", "同步失敗", _
                                        "保留", "保留", "保留", "電壓不同步", "頻率不同步", "相位不同步", "市電開關報警", "發電開關報警", "市電合閘失敗", "發電合閘失敗", "市電分閘失敗", "發電分閘失敗", _
                                        "市電過頻", "市電欠頻", "市電過壓", "市電欠壓", "保留", "保留", "保留", "保留", "維護1時間到", "維護2時間到", "維護3時間到", "水位低報警", _
                                        "爆震報警", "燃氣泄漏報警", "發電逆相序", "發電缺相", "保留", "保留", "保留", "開關轉換失敗", "開關量輸入口1", "開關量輸入口2", "開關量輸入口3", "開關量輸入口4", _
                                        "開關量輸入口5", "開關量輸入口6", "開關量輸入口7", "開關量輸入口8", "開關量輸入口9", "開關量輸入口10", "開關量輸入口11", "開關量輸入口12", "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", _
                                        "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", "PLC功能15", "PLC功能16", _
                                        "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", "DIN16通信失敗", "DIN16輸入1", "DIN16輸入2", "DIN16輸入3", "DIN16輸入4", "DIN16輸入5", "DIN16輸入6", "DIN16輸入7", _
                                        "DIN16輸入8", "DIN16輸入9", "DIN16輸入10", "DIN16輸入11", "DIN16輸入12", "DIN16輸入13", "DIN16輸入14", "DIN16輸入15", "DIN16輸入16", "DOUT16通信失敗", "AIN24 1通信失敗", "AIN24 1缸溫高", _
                                     "AIN24 1排溫高", "AIN24 1缸溫差大", "AIN24 1傳感器15開路", "AIN24 1傳感器15高", "AIN24 1傳感器15低", "AIN24 1傳感器16開路", "AIN24 1傳感器16高", "AIN24 1傳感器16低", "AIN24 1傳感器17開路", "AIN24 1傳感器17高", "AIN24 1傳感器17低", "AIN24 1傳感器18開路", _
                                     "AIN24 1傳感器18高", "AIN24 1傳感器18低", "AIN24 1傳感器19開路", "AIN24 1傳感器19高", "AIN24 1傳感器19低", "AIN24 1傳感器20開路", "AIN24 1傳感器20高", "AIN24 1傳感器20低", "AIN24 1傳感器21開路", "AIN24 1傳感器21高", "AIN24 1傳感器21低", "AIN24 1傳感器22開路", _
                                     "AIN24 1傳感器22高", "AIN24 1傳感器22低", "AIN24 1傳感器23開路", "AIN24 1傳感器23高", "AIN24 1傳感器23低", "AIN24 1傳感器24開路", "AIN24 1傳感器24高", "AIN24 1傳感器24低", "AIN24 2通信失敗", "AIN24 2缸溫高", "AIN24 2排溫高", "AIN24 2缸溫差大", _
                                     "AIN24 2傳感器15開路", "AIN24 2傳感器15高", "AIN24 2傳感器15低", "AIN24 2傳感器16開路", "AIN24 2傳感器16高", "AIN24 2傳感器16低", "AIN24 2傳感器17開路", "AIN24 2傳感器17高", "AIN24 2傳感器17低", "AIN24 2傳感器18開路", "AIN24 2傳感器18高", "AIN24 2傳感器18低", _
                                     "AIN24 2傳感器19開路", "AIN24 2傳感器19高", "AIN24 2傳感器19低", "AIN24 2傳感器20開路", "AIN24 2傳感器20高", "AIN24 2傳感器20低", "AIN24 2傳感器21開路", "AIN24 2傳感器21高", "AIN24 2傳感器21低", "AIN24 2傳感器22開路", "AIN24 2傳感器22高", "AIN24 2傳感器22低", _
                                     "AIN24 2傳感器23開路", "AIN24 2傳感器23高", "AIN24 2傳感器23低", "AIN24 2傳感器24開路", "AIN24 2傳感器24高", "AIN24 2傳感器24低", "功率因數低", "波形失真度高", "發電電壓不平衡", "AIN8通信失敗", _
                                        "AIN8傳感器1開路", "AIN8傳感器1高", "AIN8傳感器1低", "AIN8傳感器2開路", "AIN8傳感器2高", "AIN8傳感器2低", "AIN8傳感器3開路", "AIN8傳感器3高", "AIN8傳感器3低", "AIN8傳感器4開路", "AIN8傳感器4高", "AIN8傳感器4低", _
                                        "AIN8傳感器5開路", "AIN8傳感器5高", "AIN8傳感器5低", "AIN8傳感器6開路", "AIN8傳感器6高", "AIN8傳感器6低", "AIN8傳感器7開路", "AIN8傳感器7高", "AIN8傳感器7低", "AIN8傳感器8開路", "AIN8傳感器8高", "AIN8傳感器8低", _
                                        "可編程傳感器3開路", "可編程傳感器3高", "可編程傳感器3低", "可編程傳感器3錯誤", "燃料堵塞報警", "增壓溫度高報警", "燃油溫度高報警", "保留", "循環開機通信失敗", "保留", "保留", "SGE02-4G通信失敗", _
                                        "保留", "保留", "AIN16M02 1通信失敗", "AIN16 1傳感器1開路", "AIN16 1傳感器1高", "AIN16 1傳感器1低", "AIN16 1傳感器2開路", "AIN16 1傳感器2高", "AIN16 1傳感器2低", "AIN16 1傳感器3開路", "AIN16 1傳感器3高", "AIN16 1傳感器3低", _
                                        "AIN16 1傳感器4開路", "AIN16 1傳感器4高", "AIN16 1傳感器4低", "AIN16 1傳感器5開路", "AIN16 1傳感器5高", "AIN16 1傳感器5低", "AIN16 1傳感器6開路", "AIN16 1傳感器6高", "AIN16 1傳感器6低", "AIN16 1傳感器7開路", "AIN16 1傳感器7高", "AIN16 1傳感器7低", _
                                        "AIN16 1傳感器8開路", "AIN16 1傳感器8高", "AIN16 1傳感器8低", "AIN16 1傳感器9開路", "AIN16 1傳感器9高", "AIN16 1傳感器9低", "AIN16 1傳感器10開路", "AIN16 1傳感器10高", "AIN16 1傳感器10低", "AIN16 1傳感器K1開路", "AIN16 1傳感器K1高", "AIN16 1傳感器K1低", _
                                        "AIN16 1傳感器K2開路", "AIN16 1傳感器K2高", "AIN16 1傳感器K2低", "AIN16M02 2通信失敗", "AIN16 2傳感器1開路", "AIN16 2傳感器1高", "AIN16 2傳感器1低", "AIN16 2傳感器2開路", "AIN16 2傳感器2高", "AIN16 2傳感器2低", "AIN16 2傳感器3開路", "AIN16 2傳感器3高", "AIN16 2傳感器3低", _
                                        "AIN16 2傳感器4開路", "AIN16 2傳感器4高", "AIN16 2傳感器4低", "AIN16 2傳感器5開路", "AIN16 2傳感器5高", "AIN16 2傳感器5低", "AIN16 2傳感器6開路", "AIN16 2傳感器6高", "AIN16 2傳感器6低", "AIN16 2傳感器7開路", "AIN16 2傳感器7高", "AIN16 2傳感器7低", _
                                        "AIN16 2傳感器8開路", "AIN16 2傳感器8高", "AIN16 2傳感器8低", "AIN16 2傳感器9開路", "AIN16 2傳感器9高", "AIN16 2傳感器9低", "AIN16 2傳感器10開路", "AIN16 2傳感器10高", "AIN16 2傳感器10低", "AIN16 2傳感器K1開路", "AIN16 2傳感器K1高", "AIN16 2傳感器K1低", _
                                        "AIN16 2傳感器K2開路", "AIN16 2傳感器K2高", "AIN16 2傳感器K2低", "BAC150CAN通信失敗", "保留", "保留", "保留", "保留", "保留"}

    ''' <summary>
    ''' English copy of AlarmStr_C with the same positions. The English text is shortened in places
    ''' ("Sen" for sensor, "Flex." for programmable), but the index still identifies the alarm.
    ''' </summary>
    Public AlarmStr_E() As String = {"Emergency Stop", "Over Speed", "Under Speed", "Loss of Speed Signal", "Gen Over Frequency", "Gen Under Frequency", "Gen Over Voltage", "Gen Under Voltage", "Fail to Start", "Over Current", "Negative Seq Current", "Earth Fault", _
                                     "Reverse Power", "Over Power", "Loss of Excition", "ECU Com Fail Alarm", "ECU Alarm", "Aux High Temp Alarm", "Aux Low OP Alarm", "Reserved", "Reserved", "Reserved", "Reserved", "Temp Sensor Open", _
                                        "Engine Temp High", "Engine Temp Low", "Temp Sensor Wrong", "OP Sensor Open", "OP High", "OP Low", "OP Sensor Wrong", "FL Sensor Open", "Fuel Level High", "Fuel Level Low", "FL Sensor Wrong", "Flex. Sensor 1 Open", _
                                        "Flex. Sensor 1 High", "Flex. Sensor 1 Low", "Flex. Sensor 1 Wrong", "Flex. Sensor 2 Open", "Flex. Sensor 2 High", "Flex. Sensor 2 Low", "Flex. Sensor 2 Wrong", "Fail to Stop", "Charge Alt Fail", "Battery Over Voltage", "Battery Under Voltage", "Fail to Sync", _
                                        "Reserved", "Reserved", "Reserved", "Volt ASynchrony", "Freq ASynchrony", "Phase ASynchrony", "Mains Breaker Alarm", "Gen Breaker Alarm", "Mains Close Failure", "Gen Close Failure", "Mains Open Failure", "Gen Open Failure", _
                                        "Mains Over Freq", "Mains Under Freq", "Mains Over Voltage", "Mains Under Voltage", "Reserved", "Reserved", "Reserved", "Reserved", "Maintenance 1 Due", "Maintenance 2 Due", "Maintenance 3 Due", "Low Coolant Level", _
                                        "Detonation Alarm", "Gas Leak Alarm", "Gen Reverse Phase", "Gen Loss Of Phase", "Reserved", "Reserved", "Reserved", "Switch Fail", "Digital Input 1", "Digital Input 2", "Digital Input 3", "Digital Input 4", _
                                        "Digital Input 5", "Digital Input 6", "Digital Input 7", "Digital Input 8", "Digital Input 9", "Digital Input 10", "Digital Input 11", "Digital Input 12", "PLC Function 1", "PLC Function 2", "PLC Function 3", "PLC Function 4", _
                                        "PLC Function 5", "PLC Function 6", "PLC Function 7", "PLC Function 8", "PLC Function 9", "PLC Function 10", "PLC Function 11", "PLC Function 12", "PLC Function 13", "PLC Function 14", "PLC Function 15", "PLC Function 16", _
                                        "PLC Function 17", "PLC Function 18", "PLC Function 19", "PLC Function 20", "DIN16 Com Fail", "DIN16 Input 1", "DIN16 Input 2", "DIN16 Input 3", "DIN16 Input 4", "DIN16 Input 5", "DIN16 Input 6", "DIN16 Input 7", _
                                        "DIN16 Input 8", "DIN16 Input 9", "DIN16 Input 10", "DIN16 Input 11", "DIN16 Input 12", "DIN16 Input 13", "DIN16 Input 14", "DIN16 Input 15", "DIN16 Input 16", "DOUT16 Com Fail", "AIN24 1 Com Fail", "AIN24 1 Cyl Temp. High", _
                                     "AIN24 1 ExhaustTempHigh", "AIN24 1 Cyl Temp. Diff", "AIN24 1 Sensor 15 Open", "AIN24 1 Sensor 15 High", "AIN24 1 Sensor 15 Low", "AIN24 1 Sensor 16 Open", "AIN24 1 Sensor 16 High", "AIN24 1 Sensor 16 Low", "AIN24 1 Sensor 17 Open", "AIN24 1 Sensor 17 High", "AIN24 1 Sensor 17 Low", "AIN24 1 Sensor 18 Open", _
                                     "AIN24 1 Sensor 18 High", "AIN24 1 Sensor 18 Low", "AIN24 1 Sensor 19 Open", "AIN24 1 Sensor 19 High", "AIN24 1 Sensor 19 Low", "AIN24 1 Sensor 20 Open", "AIN24 1 Sensor 20 High", "AIN24 1 Sensor 20 Low", "AIN24 1 Sensor 21 Open", "AIN24 1 Sensor 21 High", "AIN24 1 Sensor 21 Low", "AIN24 1 Sensor 22 Open", _
                                     "AIN24 1 Sensor 22 High", "AIN24 1 Sensor 22 Low", "AIN24 1 Sensor 23 Open", "AIN24 1 Sensor 23 High", "AIN24 1 Sensor 23 Low", "AIN24 1 Sensor 24 Open", "AIN24 1 Sensor 24 High", "AIN24 1 Sensor 24 Low", "AIN24 2 Com Fail", "AIN24 2 Cyl Temp. High", "AIN24 2 ExhaustTempHigh", "AIN24 2 Cyl Temp. Diff", _
                                     "AIN24 2 Sensor 15 Open", "AIN24 2 Sensor 15 High", "AIN24 2 Sensor 15 Low", "AIN24 2 Sensor 16 Open", "AIN24 2 Sensor 16 High", "AIN24 2 Sensor 16 Low", "AIN24 2 Sensor 17 Open", "AIN24 2 Sensor 17 High", "AIN24 2 Sensor 17 Low", "AIN24 2 Sensor 18 Open", "AIN24 2 Sensor 18 High", "AIN24 2 Sensor 18 Low", _
                                     "AIN24 2 Sensor 19 Open", "AIN24 2 Sensor 19 High", "AIN24 2 Sensor 19 Low", "AIN24 2 Sensor 20 Open", "AIN24 2 Sensor 20 High", "AIN24 2 Sensor 20 Low", "AIN24 2 Sensor 21 Open", "AIN24 2 Sensor 21 High", "AIN24 2 Sensor 21 Low", "AIN24 2 Sensor 22 Open", "AIN24 2 Sensor 22 High", "AIN24 2 Sensor 22 Low", _
                                     "AIN24 2 Sensor 23 Open", "AIN24 2 Sensor 23 High", "AIN24 2 Sensor 23 Low", "AIN24 2 Sensor 24 Open", "AIN24 2 Sensor 24 High", "AIN24 2 Sensor 24 Low", "PF Low", "THD High", "Gen Volt Unbalance", "AIN8 Com Fail", _
                                        "AIN8 Sensor 1 Open", "AIN8 Sensor 1 High", "AIN8 Sensor 1 Low", "AIN8 Sensor 2 Open", "AIN8 Sensor 2 High", "AIN8 Sensor 2 Low", "AIN8 Sensor 3 Open", "AIN8 Sensor 3 High", "AIN8 Sensor 3 Low", "AIN8 Sensor 4 Open", "AIN8 Sensor 4 High", "AIN8 Sensor 4 Low", _
                                        "AIN8 Sensor 5 Open", "AIN8 Sensor 5 High", "AIN8 Sensor 5 Low", "AIN8 Sensor 6 Open", "AIN8 Sensor 6 High", "AIN8 Sensor 6 Low", "AIN8 Sensor 7 Open", "AIN8 Sensor 7 High", "AIN8 Sensor 7 Low", "AIN8 Sensor 8 Open", "AIN8 Sensor 8 High", "AIN8 Sensor 8 Low", _
                                        "Flex. Sensor 3 Open", "Flex. Sensor 3 High", "Flex. Sensor 3 Low", "Flex. Sensor 3 Wrong", "Clogged Fuel Filter", "Boost Temp.", "Fuel Temp.", "Reserved", "Cycle Com Fail", "Reserved", "Reserved", "SGE02-4G Com Fail", _
                                        "Reserved", "Reserved", "AIN16M02 1 Com Fail", "AIN16 1 Sen 1 Open", "AIN16 1 Sen 1 High", "AIN16 1 Sen 1 Low", "AIN16 1 Sen 2 Open", "AIN16 1 Sen 2 High", "AIN16 1 Sen 2 Low", "AIN16 1 Sen 3 Open", "AIN16 1 Sen 3 High", "AIN16 1 Sen 3 Low", _
                                        "AIN16 1 Sen 4 Open", "AIN16 1 Sen 4 High", "AIN16 1 Sen 4 Low", "AIN16 1 Sen 5 Open", "AIN16 1 Sen 5 High", "AIN16 1 Sen 5 Low", "AIN16 1 Sen 6 Open", "AIN16 1 Sen 6 High", "AIN16 1 Sen 6 Low", "AIN16 1 Sen 7 Open", "AIN16 1 Sen 7 High", "AIN16 1 Sen 7 Low", _
                                        "AIN16 1 Sen 8 Open", "AIN16 1 Sen 8 High", "AIN16 1 Sen 8 Low", "AIN16 1 Sen 9 Open", "AIN16 1 Sen 9 High", "AIN16 1 Sen 9 Low", "AIN16 1 Sen 10 Open", "AIN16 1 Sen 10 High", "AIN16 1 Sen 10 Low", "AIN16 1 Sen K1 Open", "AIN16 1 Sen K1 High", "AIN16 1 Sen K1 Low", _
                                        "AIN16 1 Sen K2 Open", "AIN16 1 Sen K2 High", "AIN16 1 Sen K2 Low", "AIN16M02 2 Com Fail", "AIN16 2 Sen 1 Open", "AIN16 2 Sen 1 High", "AIN16 2 Sen 1 Low", "AIN16 2 Sen 2 Open", "AIN16 2 Sen 2 High", "AIN16 2 Sen 2 Low", "AIN16 2 Sen 3 Open", "AIN16 2 Sen 3 High", "AIN16 2 Sen 3 Low", _
                                        "AIN16 2 Sen 4 Open", "AIN16 2 Sen 4 High", "AIN16 2 Sen 4 Low", "AIN16 2 Sen 5 Open", "AIN16 2 Sen 5 High", "AIN16 2 Sen 5 Low", "AIN16 2 Sen 6 Open", "AIN16 2 Sen 6 High", "AIN16 2 Sen 6 Low", "AIN16 2 Sen 7 Open", "AIN16 2 Sen 7 High", "AIN16 2 Sen 7 Low", _
                                        "AIN16 2 Sen 8 Open", "AIN16 2 Sen 8 High", "AIN16 2 Sen 8 Low", "AIN16 2 Sen 9 Open", "AIN16 2 Sen 9 High", "AIN16 2 Sen 9 Low", "AIN16 2 Sen 10 Open", "AIN16 2 Sen 10 High", "AIN16 2 Sen 10 Low", "AIN16 2 Sen K1 Open", "AIN16 2 Sen K1 High", "AIN16 2 Sen K1 Low", _
                                        "AIN16 2 Sen K2 Open", "AIN16 2 Sen K2 High", "AIN16 2 Sen K2 Low", "BAC150CAN Com Fail", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}


    ''' <summary>
    ''' Index 0 is shutdown in this list but warn in Action and SensorAction. Only index 2 (none)
    ''' agrees between them.
    ''' </summary>
    Public Action1_C() As String = {"报警停机", "警告", "无动作"}
    ''' <summary>
    ''' Traditional copy. For example, a stored 0 reads 報警停機 here and 警告 in Action_TW.
    ''' </summary>
    Public Action1_TW() As String = {"報警停機", "警告", "無動作"}
    ''' <summary>
    ''' English copy. Mapped to Action, 0 and 1 swap and 2 stays 2.
    ''' </summary>
    Public Action1_E() As String = {"Shutdown", "Warn", "None"}
    ''' <summary>
    ''' 0 to 2 match SelfprimingPumpType 0 to 2. The no-clutch electric pump, 3 there, has no entry
    ''' here, so 3 is out of range for this list.
    ''' </summary>
    Public Pump_C() As String = {"0:未使用", "1:柴驱吸水泵", "2:电控吸水泵"}
    ''' <summary>
    ''' Traditional copy of the three pump types.
    ''' </summary>
    Public Pump_TW() As String = {"0:未使用", "1:柴驅吸水泵", "2:電控吸水泵"}
    ''' <summary>
    ''' English copy. The colon after the digit matches Input and Output rather than the space used
    ''' in SelfprimingPumpType_E.
    ''' </summary>
    Public Pump_E() As String = {"0:Not Used", "1:D-dri Suction Pump", "2:E-dri Suction Pump"}


End Module
