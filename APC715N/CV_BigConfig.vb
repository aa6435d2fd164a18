''' <summary>
''' Speed-page registers of BigConfig_2400 that the page writes one at a time; the values are the
''' entries the page loads and stores them in.
''' </summary>
Public Enum CV_BigConfig
    动态力矩控制时差 = 5
    动态力矩控制时间 = 6
    同步跟踪脉冲 = 28
    位置控制带宽 = 30
    APC控制输出带宽占空比 = 31
    速度脉冲输出方向设置 = 32
    位置控制偏差低通滤波系数 = 34
    速度脉冲模式输入脉冲评率调整系数 = 35
    位置控制前馈系数 = 36
    运行及急停加速度 = 37
    电机转向设置 = 38
    电机限流值 = 39
End Enum
