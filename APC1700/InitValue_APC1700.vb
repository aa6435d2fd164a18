''' <summary>
''' Default parameter tables, one per configuration block, plus the routine that fills them and
''' builds the BigConfig objects.
''' </summary>
Module InitValue_APC1700

    ''' <summary>
    ''' Each bound is the last index, so these tables hold 30, 95, 39, 375, 75, 86 and 215 words.
    ''' The counts passed to APC1700RWConfig at the end of SetInitvalue equal these sizes and must
    ''' change with them.
    ''' </summary>
    Public InitValue_Config_1000(29) As UShort
    Public InitValue_Config_1100(94) As UShort
    Public InitValue_Config_1200(38) As UShort
    Public InitValue_Config_1300(374) As UShort
    Public InitValue_Config_1700(74) As UShort
    Public InitValue_Config_1900(85) As UShort
    Public InitValue_Config_2300(214) As UShort

    ''' <summary>
    ''' Writes defaults into the module-level tables, then replaces all seven BigConfig objects. An
    ''' index not assigned here keeps its previous value: 0 on the first call, and whatever was
    ''' stored since then on later calls.
    ''' </summary>
    Public Sub SetInitvalue()
        '基本参数
        InitValue_Config_1000(0) = 1              '输入方式
        InitValue_Config_1000(1) = 1              '单位
        InitValue_Config_1000(2) = 0              '语言
        InitValue_Config_1000(4) = 8              '温度输入上限警告值
        InitValue_Config_1000(5) = 10             '温度输入下限警告值
        InitValue_Config_1000(6) = 10             '电流输入信号上限警告值
        InitValue_Config_1000(7) = 10             '电流输入信号下限警告值
        InitValue_Config_1000(8) = 0             '电流输出信号(0:启用,1:静止,其他值:固定的mA值)
        InitValue_Config_1000(9) = 0               '电流输出上限
        InitValue_Config_1000(10) = 10              '电流输出下限
        InitValue_Config_1000(11) = 20             '越限延迟时间
        InitValue_Config_1000(12) = 0               '越限定时
        InitValue_Config_1000(13) = 0
        ' Index 3 is set out of sequence. The order inside a table does not matter as long as it
        ' comes before the constructor at the end.
        InitValue_Config_1000(3) = 1
        InitValue_Config_1000(14) = 0

        '发动机
        InitValue_Config_1100(0) = 0            '超速设置
        InitValue_Config_1100(1) = 0                               '发动机起始次数
        InitValue_Config_1100(2) = 904              '点火开关断开后起动延迟时间
        InitValue_Config_1100(3) = 1180             '转速限制峰值持续时间
        InitValue_Config_1100(4) = 2200             '最大输出转速
        InitValue_Config_1100(5) = 5               '最大输出比例
        InitValue_Config_1100(6) = 0               '怠速
        InitValue_Config_1100(7) = 1                               '起停转速
        InitValue_Config_1100(8) = 1140             '最小转速设定点
        InitValue_Config_1100(9) = 2               '油门范围
        InitValue_Config_1100(10) = 0               '电磁阀开口
        InitValue_Config_1100(11) = 500           '预润滑油时间
        InitValue_Config_1100(12) = 3               '启动转速
        InitValue_Config_1100(13) = 1              '起动力矩配置比例*10
        InitValue_Config_1100(14) = 1100           '过速预报警阀值
        InitValue_Config_1100(15) = 1080            '过速自动停机阀值
        InitValue_Config_1100(16) = 5               '油压建立信号
        InitValue_Config_1100(17) = 0               '启停自动切换
        InitValue_Config_1100(18) = 550             '线B控制转速
        InitValue_Config_1100(19) = 600             '线A控制转速
        InitValue_Config_1100(20) = 5               '点火过程起动允许
        InitValue_Config_1100(21) = 240             '加速斜坡
        InitValue_Config_1100(22) = 1               '减速斜坡
        InitValue_Config_1100(23) = 120             '加载后加速斜坡
        InitValue_Config_1100(24) = 115             '加载目标转速
        InitValue_Config_1100(25) = 60              '自动停机转速
        InitValue_Config_1100(26) = 1              '保持长坡
        InitValue_Config_1100(27) = 85             '停机长坡
        InitValue_Config_1100(28) = 90              '停机短坡
        InitValue_Config_1100(29) = 60              '起动失败时间
        InitValue_Config_1100(30) = 1              '起动继电器使用
        InitValue_Config_1100(31) = 80             '起动继电器电流限定
        InitValue_Config_1100(32) = 100              '起动继电器预设值
        InitValue_Config_1100(33) = 10              '起动失败时间
        InitValue_Config_1100(34) = 1               '未熄火起动
        InitValue_Config_1100(35) = 2             '点火瞬时超速
        InitValue_Config_1100(36) = 0               '启停瞬时超速
        InitValue_Config_1100(37) = 240             '开机快速加速时间
        InitValue_Config_1100(38) = 200               '停机快速减速时间
        InitValue_Config_1100(39) = 0             '持续关闭油阀定时器
        InitValue_Config_1100(40) = 180             '持续关闭油阀最大值
        InitValue_Config_1100(41) = 1               '冷机起动
        InitValue_Config_1100(42) = 0              '低油压起动时间
        InitValue_Config_1100(43) = 0             '调速器输出方向
        InitValue_Config_1100(44) = 0            '最小质量流设定点
        InitValue_Config_1100(45) = 0             '质量流输出方向
        InitValue_Config_1100(46) = 0             '质量流上限
        InitValue_Config_1100(47) = 200            '质量流下限
        InitValue_Config_1100(48) = 200             '升速时间
        InitValue_Config_1100(49) = 0             '降速时间
        InitValue_Config_1100(50) = 0              '输出方向
        InitValue_Config_1100(51) = 2              '超速测试时间
        InitValue_Config_1100(52) = 5               '超速前降低时间
        InitValue_Config_1100(53) = 0               '启停时间
        InitValue_Config_1100(54) = 90              '启停方式
        InitValue_Config_1100(55) = 100            '交叉时速度比例三角曲线阀值
        InitValue_Config_1100(56) = 640             '交叉时速度比例三角曲线宽度
        InitValue_Config_1100(57) = 3               '交叉时速度比例三角曲线时间
        InitValue_Config_1100(58) = 700             '交叉时速度比例门槛
        InitValue_Config_1100(59) = 1              '交叉时速度比例三角曲线方向
        ' 65535 is the largest UShort value, with all 16 bits set.
        InitValue_Config_1100(60) = 65535      '二次起动速度比例阀值
        InitValue_Config_1100(61) = 65535               '二次起动速度比例宽度
        InitValue_Config_1100(62) = 0               '二次起动速度比例时间
        InitValue_Config_1100(63) = 0             '二次起动速度比例方向
        InitValue_Config_1100(64) = 0             '降速开始时的时间
        InitValue_Config_1100(65) = 40              '降速定时时间
        InitValue_Config_1100(66) = 0                 '输出保持时间
        InitValue_Config_1100(67) = 0              '超速保护方式
        InitValue_Config_1100(68) = 0             '二次起动冷机状态
        InitValue_Config_1100(69) = 25             '油门开口限制

        '模块
        InitValue_Config_1200(0) = 0             '模块1 线路重配置
        InitValue_Config_1200(1) = 1             '模块1 模块类型
        InitValue_Config_1200(2) = 0               '模块1 CAN协议
        InitValue_Config_1200(3) = 0            '模块1 用户定义下拉菜单语言
        InitValue_Config_1200(4) = 1               '模块1 模块地址
        InitValue_Config_1200(5) = 5              '模块1 模块端口B 协议
        InitValue_Config_1200(6) = 5               '模块1 模块端口A 协议
        InitValue_Config_1200(7) = 5              '模块1 模块端口5 协议
        InitValue_Config_1200(8) = 0                '模块1 模块密码
        InitValue_Config_1200(9) = 1234            '模块1 模块密码
        InitValue_Config_1200(10) = 2              '模块2 模块类型
        InitValue_Config_1200(11) = 0              '模块2 CAN协议
        InitValue_Config_1200(12) = 0              '模块2 用户定义下拉菜单语言
        InitValue_Config_1200(13) = 1              '模块2 模块地址
        InitValue_Config_1200(14) = 4               '模块2 模块端口B 协议
        InitValue_Config_1200(15) = 5               '模块2 模块端口A 协议
        InitValue_Config_1200(16) = 0               '模块2 模块密码
        InitValue_Config_1200(17) = 60           '模块2 模块密码
        InitValue_Config_1200(18) = 9999            '模块2 模块密码
        InitValue_Config_1200(19) = 1234            '模块2 模块密码
        InitValue_Config_1200(20) = 0               '综合参数：紧急停机时间
        InitValue_Config_1200(21) = 0             '冷机起动阀值
        InitValue_Config_1200(22) = 0               '正常停机时间
        InitValue_Config_1200(23) = 1               '外部故障停机延迟时间

        '传感器
        For i As Integer = 0 To 4
            InitValue_Config_1300(0 + 50 * i) = 0              '传感器-i 类型
            InitValue_Config_1300(1 + 50 * i) = 9              '传感器-i 标签
            InitValue_Config_1300(2 + 50 * i) = 0              '传感器-i 单位
            InitValue_Config_1300(3 + 50 * i) = 0              '传感器-i 故障模式
            InitValue_Config_1300(4 + 50 * i) = 0              '传感器-i 昼夜节假日速度调定
            InitValue_Config_1300(5 + 50 * i) = 1              '传感器-i 节假日速度调定使能
            InitValue_Config_1300(6 + 50 * i) = 98             '传感器-i 昼夜速度使能
            InitValue_Config_1300(7 + 50 * i) = 3              '传感器-i 附加油泵工作
            InitValue_Config_1300(8 + 50 * i) = 0              '传感器-i 转速1禁油泵(N)
            InitValue_Config_1300(9 + 50 * i) = 50             '传感器-i 转速2截止时间(N)
            InitValue_Config_1300(10 + 50 * i) = 3              '传感器-i 运动模式
            InitValue_Config_1300(11 + 50 * i) = 1              '传感器-i 反馈回路
            InitValue_Config_1300(12 + 50 * i) = 95             '传感器-i 上升斜率
            InitValue_Config_1300(13 + 50 * i) = 93             '传感器-i 下降斜率
            InitValue_Config_1300(14 + 50 * i) = 5              '传感器-i 积分增益
            InitValue_Config_1300(15 + 50 * i) = 0              '传感器-i 速度微分增益
            InitValue_Config_1300(16 + 50 * i) = 70             '传感器-i 转速度量
            InitValue_Config_1300(17 + 50 * i) = 75             '传感器-i 转速度量
            InitValue_Config_1300(18 + 50 * i) = 5              '传感器-i 积分增益
            InitValue_Config_1300(19 + 50 * i) = 0              '传感器-i 速度微分增益
            ' Offsets 20 to 34 get the same 15 values in every block.
            InitValue_Config_1300(20 + 50 * i) = 21             '传感器-i 线性化点1
            InitValue_Config_1300(21 + 50 * i) = 28             '传感器-i 线性化点2
            InitValue_Config_1300(22 + 50 * i) = 39             '传感器-i 线性化点3
            InitValue_Config_1300(23 + 50 * i) = 56             '传感器-i 线性化点4
            InitValue_Config_1300(24 + 50 * i) = 116            '传感器-i 线性化点5
            InitValue_Config_1300(25 + 50 * i) = 258            '传感器-i 线性化点6
            InitValue_Config_1300(26 + 50 * i) = 300            '传感器-i 线性化点7
            InitValue_Config_1300(27 + 50 * i) = 140            '传感器-i 线性化点8
            InitValue_Config_1300(28 + 50 * i) = 110            '传感器-i 线性化点9
            InitValue_Config_1300(29 + 50 * i) = 100            '传感器-i 线性化点10
            InitValue_Config_1300(30 + 50 * i) = 90             '传感器-i 线性化点11
            InitValue_Config_1300(31 + 50 * i) = 80             '传感器-i 线性化点12
            InitValue_Config_1300(32 + 50 * i) = 60             '传感器-i 线性化点13
            InitValue_Config_1300(33 + 50 * i) = 40             '传感器-i 线性化点14
            InitValue_Config_1300(34 + 50 * i) = 20             '传感器-i 线性化点15
            ' Offsets 35 to 44 are 8224 in every block.
            InitValue_Config_1300(35 + 50 * i) = 8224           '传感器-i 传感不显示标签1
            InitValue_Config_1300(36 + 50 * i) = 8224           '传感器-i 传感不显示标签2
            InitValue_Config_1300(37 + 50 * i) = 8224           '传感器-i 传感不显示标签3
            InitValue_Config_1300(38 + 50 * i) = 8224           '传感器-i 传感不显示标签4
            InitValue_Config_1300(39 + 50 * i) = 8224           '传感器-i 传感不显示标签5
            InitValue_Config_1300(40 + 50 * i) = 8224           '传感器-i 传感不显示标签6
            InitValue_Config_1300(41 + 50 * i) = 8224           '传感器-i 传感不显示标签7
            InitValue_Config_1300(42 + 50 * i) = 8224           '传感器-i 传感不显示标签8
            InitValue_Config_1300(43 + 50 * i) = 8224           '传感器-i 传感不显示标签9
            InitValue_Config_1300(44 + 50 * i) = 8224           '传感器-i 传感不显示标签10
        Next
        '温度
        InitValue_Config_1300(0) = 1            '温度 类型
        InitValue_Config_1300(50) = 2              '温度 类型
        InitValue_Config_1300(55) = 0              '温度 故障模式
        InitValue_Config_1300(56) = 1000           '温度 平均值上限度
        InitValue_Config_1300(58) = 1              '温度 平均值下限度
        InitValue_Config_1300(59) = 103            '温度 上升速度
        InitValue_Config_1300(61) = 0              '温度 下降速度
        InitValue_Config_1300(62) = 950            '温度 有效绝对最大值
        InitValue_Config_1300(63) = 900            '温度 有效绝对最小值
        InitValue_Config_1300(65) = 1              '温度 反馈回路
        InitValue_Config_1300(66) = 124            '温度 上升斜率
        InitValue_Config_1300(67) = 138            '温度 下降斜率
        '输入电流
        InitValue_Config_1300(100) = 3             '输入电流 类型
        InitValue_Config_1300(101) = 6             '输入电流 故障模式
        InitValue_Config_1300(104) = 2             '输入电流 转速控制
        InitValue_Config_1300(105) = 0             '输入电流 最大转速
        InitValue_Config_1300(106) = 100           '最大转速 反馈回路
        InitValue_Config_1300(109) = 8             '输入电流 起动油泵转速
        InitValue_Config_1300(111) = 0             '输入电流 电流上限点
        InitValue_Config_1300(112) = 90            '输入电流 电流下限点
        InitValue_Config_1300(113) = 80            '输入电流 反馈回路
        InitValue_Config_1300(114) = 5             '输入电流 上升斜率
        InitValue_Config_1300(115) = 1             '输入电流 下降斜率
        InitValue_Config_1300(116) = 10            '输入电流 动作速度
        InitValue_Config_1300(117) = 15            '输入电流 性能曲线 

        '输入功率
        InitValue_Config_1300(150) = 2             '输入功率 类型
        InitValue_Config_1300(151) = 2             '输入功率 故障模式
        InitValue_Config_1300(154) = 2             '输入功率 转速控制
        InitValue_Config_1300(156) = 1500          '输入功率 最大转速
        InitValue_Config_1300(159) = 100           '输入功率 反馈回路
        InitValue_Config_1300(162) = 1400          '输入功率 上限点
        InitValue_Config_1300(163) = 1300          '输入功率 下限点
        InitValue_Config_1300(166) = 200           '输入功率 上升斜率
        InitValue_Config_1300(167) = 300           '输入功率 下降斜率
        InitValue_Config_1300(170) = 6             '输入功率 动作速度
        InitValue_Config_1300(171) = 12            '输入功率 性能曲线
        InitValue_Config_1300(172) = 18            '输入功率 性能曲线
        InitValue_Config_1300(173) = 24            '输入功率 性能曲线
        InitValue_Config_1300(174) = 30            '输入功率 性能曲线
        InitValue_Config_1300(175) = 36            '输入功率 性能曲线
        InitValue_Config_1300(176) = 45            '输入功率 性能曲线
        InitValue_Config_1300(177) = 0             '输入功率 变比例转速
        '输入功率2
        InitValue_Config_1300(184) = 1000          '输入功率 变比例转速
        '混合物阀位置
        InitValue_Config_1300(201) = 2             '输入电流 类型
        InitValue_Config_1300(202) = 0             '输入电流 主令

        InitValue_Config_1300(203) = 1             '输入电流 故障模式
        InitValue_Config_1300(204) = 2             '输入电流 转速控制
        InitValue_Config_1300(205) = 1             '输入电流 最大转速
        InitValue_Config_1300(206) = 1500          '最大转速 反馈回路
        InitValue_Config_1300(207) = 3             '输入电流 起动油泵转速
        InitValue_Config_1300(208) = 0             '输入电流 电流上限点
        InitValue_Config_1300(209) = 100             '输入电流 电流下限点
        InitValue_Config_1300(210) = 3             '输入电流 反馈回路
        InitValue_Config_1300(211) = 1             '输入电流 上升斜率
        InitValue_Config_1300(212) = 1400             '输入电流 下降斜率
        InitValue_Config_1300(213) = 1300             '输入电流 动作速度
        InitValue_Config_1300(214) = 5            '输入电流 性能曲线
        InitValue_Config_1300(215) = 0             '输入电流 性能曲线
        InitValue_Config_1300(216) = 200             '输入电流 性能曲线
        InitValue_Config_1300(217) = 300             '输入电流 性能曲线
        InitValue_Config_1300(218) = 5             '输入电流 性能曲线
        InitValue_Config_1300(219) = 40             '输入电流 性能曲线

        InitValue_Config_1300(220) = 200             '输入电流 性能曲线
        InitValue_Config_1300(221) = 200             '输入电流 变比例转速
        InitValue_Config_1300(222) = 200             '输入电流 变比例转速
        InitValue_Config_1300(223) = 200             '输入电流 变比例转速
        InitValue_Config_1300(224) = 200             '输入电流 变比例转速
        InitValue_Config_1300(225) = 200             '输入电流 变比例转速
        InitValue_Config_1300(226) = 200             '输入电流 变比例转速
        InitValue_Config_1300(227) = 0             '输入电流 变比例转速

        InitValue_Config_1300(228) = 2500             '输入电流 变比例转速
        InitValue_Config_1300(229) = 2500             '输入电流 变比例转速
        InitValue_Config_1300(230) = 2500             '输入电流 变比例转速
        InitValue_Config_1300(231) = 2500             '输入电流 变比例转速
        InitValue_Config_1300(232) = 2500             '输入电流 变比例转速
        InitValue_Config_1300(233) = 2500             '输入电流 变比例转速
        InitValue_Config_1300(234) = 2500             '输入电流 变比例转速
        '液位
        InitValue_Config_1300(256) = 100               '液位  
        InitValue_Config_1300(257) = 3             '液位  类型
        InitValue_Config_1300(258) = 0             '液位   
        InitValue_Config_1300(259) = 10             '液位    
        InitValue_Config_1300(260) = 3             '液位  反馈回路
        InitValue_Config_1300(261) = 0             '液位 上升斜率
        InitValue_Config_1300(262) = 90             '液位 低警报 
        InitValue_Config_1300(263) = 80             '液位 上升斜率
        InitValue_Config_1300(264) = 5             '液位 下降斜率
        InitValue_Config_1300(265) = 0             '液位 动作速度

        InitValue_Config_1300(266) = 20             '液位  
        InitValue_Config_1300(267) = 30             '液位     
        InitValue_Config_1300(268) = 5             '液位  故障模式
        InitValue_Config_1300(269) = 0             '液位    
        ' Indices 270 to 294 sit at offsets 20 to 44 counted from 250. They repeat the
        ' linearization values and 8224 labels the loop writes at those offsets in each block.
        InitValue_Config_1300(270) = 21             '液位    
        InitValue_Config_1300(271) = 28             '液位  反馈回路
        InitValue_Config_1300(272) = 39             '液位 上升斜率
        InitValue_Config_1300(273) = 56             '液位 低警报 
        InitValue_Config_1300(274) = 116             '液位 上升斜率
        InitValue_Config_1300(275) = 258             '液位 下降斜率
        InitValue_Config_1300(276) = 300             '液位 动作速度

        InitValue_Config_1300(277) = 140             '液位     
        InitValue_Config_1300(278) = 110             '液位     
        InitValue_Config_1300(279) = 100             '液位  故障模式
        InitValue_Config_1300(280) = 90             '液位    
        InitValue_Config_1300(281) = 80             '液位    
        InitValue_Config_1300(282) = 60             '液位  反馈回路
        InitValue_Config_1300(283) = 40             '液位 上升斜率
        InitValue_Config_1300(284) = 20             '液位 低警报 
        InitValue_Config_1300(285) = 8224             '液位 上升斜率

        InitValue_Config_1300(286) = 8224             '液位     
        InitValue_Config_1300(287) = 8224             '液位     
        InitValue_Config_1300(288) = 8224             '液位  故障模式
        InitValue_Config_1300(289) = 8224             '液位    
        InitValue_Config_1300(290) = 8224             '液位    
        InitValue_Config_1300(291) = 8224             '液位  反馈回路
        InitValue_Config_1300(292) = 8224             '液位 上升斜率
        InitValue_Config_1300(293) = 8224             '液位 低警报 
        InitValue_Config_1300(294) = 8224             '液位 上升斜率
        'INPUT1
        InitValue_Config_1300(300) = 1            ' INPUT1 类型
        InitValue_Config_1300(301) = 1             ' INPUT1 标签
        InitValue_Config_1300(302) = 98             ' INPUT1  故障模式
        InitValue_Config_1300(303) = 3             ' INPUT1     
        InitValue_Config_1300(304) = 1             ' INPUT1   
        InitValue_Config_1300(305) = 95             '反馈回路 上升斜率
        InitValue_Config_1300(306) = 93             ' INPUT1 下降斜率
        InitValue_Config_1300(307) = 5             ' INPUT1 动作速度
        InitValue_Config_1300(308) = 0             ' INPUT1 故障模式
        InitValue_Config_1300(309) = 10             ' INPUT1     
        InitValue_Config_1300(310) = 25             ' INPUT1   
        '11
        InitValue_Config_1300(311) = 5             ' INPUT1  反馈回路
        InitValue_Config_1300(312) = 0             ' INPUT1 上升斜率
        InitValue_Config_1300(313) = 50             ' INPUT1 下降斜率
        InitValue_Config_1300(314) = 55             ' INPUT1 动作速度
        InitValue_Config_1300(315) = 60             ' INPUT1 故障模式
        InitValue_Config_1300(316) = 0             ' INPUT1     
        InitValue_Config_1300(317) = 95             ' INPUT1   
        InitValue_Config_1300(318) = 92             ' INPUT1 上升斜率
        InitValue_Config_1300(319) = 60             ' INPUT1 下降斜率
        InitValue_Config_1300(320) = 2             ' INPUT1 动作速度
        InitValue_Config_1300(321) = 1             ' INPUT1     


        '刻度
        InitValue_Config_1300(322) = 103             '刻度 类型
        InitValue_Config_1300(323) = 3               '刻度 标签                    
        InitValue_Config_1300(324) = 1               '刻度 故障模式                
        InitValue_Config_1300(325) = 124             '刻度 上升速度                
        InitValue_Config_1300(326) = 138             '刻度 下降速度                
        InitValue_Config_1300(327) = 5               '刻度 有效绝对最大值              
        InitValue_Config_1300(328) = 3               '刻度  
        '输入功率
        InitValue_Config_1300(329) = 0             ' 类型
        InitValue_Config_1300(330) = 10             ' 标签
        InitValue_Config_1300(331) = 80             ' 故障模式
        InitValue_Config_1300(332) = 60             ' 上升速度
        InitValue_Config_1300(333) = 0             ' 下降速度
        InitValue_Config_1300(334) = 1000             ' 有效绝对最大值
        InitValue_Config_1300(335) = 4
        InitValue_Config_1300(336) = 1000             '刻度
        InitValue_Config_1300(337) = 0
        InitValue_Config_1300(338) = 0
        InitValue_Config_1300(339) = 2500
        InitValue_Config_1300(340) = 2000
        InitValue_Config_1300(341) = 5
        InitValue_Config_1300(342) = 0
        InitValue_Config_1300(343) = 0
        InitValue_Config_1300(344) = 1000

        '输入功率
        InitValue_Config_1300(345) = 0
        InitValue_Config_1300(346) = 1100
        InitValue_Config_1300(347) = 1050
        InitValue_Config_1300(348) = 5             '刻度
        InitValue_Config_1300(349) = 0
        InitValue_Config_1300(350) = 1200
        'header
        InitValue_Config_1300(351) = 5
        InitValue_Config_1300(352) = 0
        '列1
        InitValue_Config_1300(353) = 100
        InitValue_Config_1300(354) = 200
        InitValue_Config_1300(355) = 300
        InitValue_Config_1300(356) = 400
        InitValue_Config_1300(357) = 500
        InitValue_Config_1300(358) = 600
        InitValue_Config_1300(359) = 700

        InitValue_Config_1300(360) = 0
        '列2
        InitValue_Config_1300(361) = 1000
        InitValue_Config_1300(362) = 2000
        InitValue_Config_1300(363) = 3000
        InitValue_Config_1300(364) = 4000
        InitValue_Config_1300(365) = 5000
        InitValue_Config_1300(366) = 6000
        InitValue_Config_1300(367) = 7000
        InitValue_Config_1300(368) = 0
        InitValue_Config_1300(369) = 0

        InitValue_Config_1300(370) = 2000
        InitValue_Config_1300(371) = 3                'INPUT 1INPUT  反馈回路
        InitValue_Config_1300(372) = 0                  'INPUT 1 上升斜率
        InitValue_Config_1300(373) = 200                'INPUT 1 下降斜率
        ' 374 is the last index of this table. The constructor count of 374 + 1 covers it.
        InitValue_Config_1300(374) = 3

        '输入开关量
        '开关量输入1
        For i As Integer = 0 To 4
            InitValue_Config_1700(0 + 15 * i) = 3          '开关量输入-i  传感器2 类型
            InitValue_Config_1700(1 + 15 * i) = 0          '开关量输入-i  传感器2 故障模式
            InitValue_Config_1700(2 + 15 * i) = 0          '开关量输入-i  传感器2 反馈回路
            InitValue_Config_1700(3 + 15 * i) = 0          '开关量输入-i  传感器2 上升斜率
            InitValue_Config_1700(4 + 15 * i) = 20         '开关量输入-i  传感器2 下降斜率
            InitValue_Config_1700(5 + 15 * i) = 8224       '开关量输入-i  传感器2 动作速度
            InitValue_Config_1700(6 + 15 * i) = 8224       '开关量输入-i  传感器2 故障模式
            InitValue_Config_1700(7 + 15 * i) = 8224       '开关量输入-i  传感器2 反馈回路
            InitValue_Config_1700(8 + 15 * i) = 8224       '开关量输入-i  传感器2 上升斜率
            InitValue_Config_1700(9 + 15 * i) = 8224      '开关量输入-i  传感器2 下降斜率
            InitValue_Config_1700(10 + 15 * i) = 8224      '开关量输入-i  传感器2 动作速度
            InitValue_Config_1700(11 + 15 * i) = 8224      '开关量输入-i  传感器2 故障模式
            InitValue_Config_1700(12 + 15 * i) = 8224      '开关量输入-i  传感器2 反馈回路
            InitValue_Config_1700(13 + 15 * i) = 8224      '开关量输入-i  传感器2 上升斜率
            InitValue_Config_1700(14 + 15 * i) = 8224      '开关量输入-i  传感器2 下降斜率
        Next

        ' Indices 15, 30, 45 and 60 are offset 0 of blocks 1 to 4. Index 47 is block 3 at offset
        ' 2, and 62 and 63 are block 4 at offsets 2 and 3.
        InitValue_Config_1700(15) = 26          '开关量输入-1  传感器2 类型
        InitValue_Config_1700(30) = 27          '开关量输入-2  传感器2 类型
        InitValue_Config_1700(45) = 0        '输入开关量（故障时）使用固定值  开关量输入-1  传感器2 故障模式
        InitValue_Config_1700(47) = 2   '控制器开/关  开关量输入-1  传感器2 下降斜率

        InitValue_Config_1700(60) = 0               '反馈回路
        InitValue_Config_1700(62) = 2             ' INPUT1 动作速度
        InitValue_Config_1700(63) = 1             ' INPUT1     
        '输出开关量
        InitValue_Config_1900(0) = 0          '输出开关量-1   类型
        InitValue_Config_1900(1) = 26        '输出开关量-1   标签
        InitValue_Config_1900(2) = 0          '输出开关量-2   类型
        InitValue_Config_1900(3) = 42         '输出开关量-2   标签
        InitValue_Config_1900(4) = 0          '输出开关量-3   类型
        InitValue_Config_1900(5) = 30         '输出开关量-3   标签
        InitValue_Config_1900(6) = 0          '输出开关量-4   类型
        InitValue_Config_1900(7) = 29         '输出开关量-4   标签

        '维护
        For i As Integer = 0 To 9
            InitValue_Config_2300(0 + 20 * i) = 0          '维护-i  传感器2 类型
            InitValue_Config_2300(1 + 20 * i) = 500          '维护-i  传感器2 故障模式
            InitValue_Config_2300(2 + 20 * i) = 0          '维护-i  传感器2 反馈回路
            InitValue_Config_2300(3 + 20 * i) = 450          '维护-i  传感器2 上升斜率
            InitValue_Config_2300(4 + 20 * i) = 0         '维护-i  传感器2 下降斜率
            InitValue_Config_2300(5 + 20 * i) = 2       '维护-i  传感器2 动作速度
            InitValue_Config_2300(6 + 20 * i) = 0       '维护-i  传感器2 故障模式
            InitValue_Config_2300(7 + 20 * i) = 0       '维护-i  传感器2 反馈回路
            InitValue_Config_2300(8 + 20 * i) = 0       '维护-i  传感器2 上升斜率
            InitValue_Config_2300(9 + 20 * i) = 0      '维护-i  传感器2 下降斜率
            InitValue_Config_2300(10 + 20 * i) = 8224      '维护-i  传感器2 动作速度
            InitValue_Config_2300(11 + 20 * i) = 8224      '维护-i  传感器2 故障模式
            InitValue_Config_2300(12 + 20 * i) = 8224      '维护-i  传感器2 反馈回路
            InitValue_Config_2300(13 + 20 * i) = 8224      '维护-i  传感器2 上升斜率
            InitValue_Config_2300(14 + 20 * i) = 8224      '维护-i  传感器2 下降斜率
            InitValue_Config_2300(15 + 20 * i) = 8224     '维护-i  传感器2 动作速度
            InitValue_Config_2300(16 + 20 * i) = 8224     '维护-i  传感器2 动作速度
            InitValue_Config_2300(17 + 20 * i) = 8224      '维护-i  传感器2 故障模式
            InitValue_Config_2300(18 + 20 * i) = 8224      '维护-i  传感器2 反馈回路
            InitValue_Config_2300(19 + 20 * i) = 8224      '维护-i  传感器2 反馈回路
        Next

        ' These are set to 0 explicitly, so a repeated call resets them as well, unlike the
        ' unassigned indices of the other tables.
        InitValue_Config_2300(200) = 0
        InitValue_Config_2300(201) = 0
        InitValue_Config_2300(202) = 0
        InitValue_Config_2300(203) = 0
        InitValue_Config_2300(204) = 0
        InitValue_Config_2300(205) = 0
        InitValue_Config_2300(206) = 0
        InitValue_Config_2300(207) = 30    '未熄火时：排队时间
        InitValue_Config_2300(208) = 0
        InitValue_Config_2300(209) = 0
        InitValue_Config_2300(210) = 0
        InitValue_Config_2300(211) = 0
        InitValue_Config_2300(212) = 0
        InitValue_Config_2300(213) = 0
        InitValue_Config_2300(214) = 30     '超速3: delay time

        ' Only Config_string gets defaults here. Monitor_string is left as it is.
        Config_string.传感器1字符串 = ""
        Config_string.传感器2字符串 = ""
        Config_string.传感器3字符串 = ""
        Config_string.传感器4字符串 = "         "
        Config_string.传感器5字符串 = ""
        Config_string.开关量输入口1显示字符串 = ""
        Config_string.开关量输入口2显示字符串 = ""
        Config_string.开关量输入口3显示字符串 = ""
        Config_string.开关量输入口4显示字符串 = ""
        Config_string.开关量输入口5显示字符串 = ""
        Config_string.维护5标签 = ""
        Config_string.维护6标签 = ""
        Config_string.维护7标签 = ""
        Config_string.维护8标签 = ""
        Config_string.维护9标签 = ""
        Config_string.维护10标签 = ""
        '初始化配置对象
        BigConfig_1000 = New APC1700RWConfig(InitValue_Config_1000, Mod_Enum_APC1700.Addr_Config_Timer, 30, "Config_1000")
        BigConfig_1100 = New APC1700RWConfig(InitValue_Config_1100, Mod_Enum_APC1700.Addr_Config_Engine, 95, "Config_1100")
        BigConfig_1200 = New APC1700RWConfig(InitValue_Config_1200, Mod_Enum_APC1700.Addr_Config_Module, 39, "Config_1200")
        BigConfig_1300 = New APC1700RWConfig(InitValue_Config_1300, Mod_Enum_APC1700.Addr_Config_Sensor, 374 + 1, "Config_1300")
        BigConfig_1700 = New APC1700RWConfig(InitValue_Config_1700, Mod_Enum_APC1700.Addr_Config_Input, 74 + 1, "Config_1700")
        BigConfig_1900 = New APC1700RWConfig(InitValue_Config_1900, Mod_Enum_APC1700.Addr_Config_Output, 85 + 1, "Config_1900")
        BigConfig_2300 = New APC1700RWConfig(InitValue_Config_2300, Mod_Enum_APC1700.Addr_Config_Maintain, 214 + 1, "Config_2300")

    End Sub

End Module
