' Builds default contents for fourteen blocks of 16-bit words, then wraps each block in an
' APC715NRWConfig stored in the matching BigConfig_ field. The arrays are public module fields,
' and SetInitvalue refills them in place. Inside it, later assignments overwrite earlier ones, and
' InitValue_Config_1400 relies on that: a loop lays down per-block defaults, then explicit writes
' replace selected slots. Several arrays are made of fixed-size records written by loops, and
' their index arithmetic must stay within each declared upper bound. The wrappers are created only
' in the last step, once every array has its final values.
Imports ApcTaskDef
Imports ApcEnumDef
Imports ApcErrorDef
Imports ApcDataBaseDef
Imports APC715N.Mod_Enum_715N
''' <summary>
''' Module members are shared, so there is one copy of each array for the whole program.
''' SetInitvalue writes most slots explicitly, including zeros. Because of that, a second call
''' restores those slots even if other code changed them in the meantime.
''' </summary>
Module InitValue_APC715N
    ''' <summary>
    ''' VB sizes an array by its upper bound, so (14) gives 15 elements, 0 to 14. The count later
    ''' passed to APC715NRWConfig is this bound plus one. If the bound changes, the count must
    ''' change with it.
    ''' </summary>
    Public InitValue_Config_1000(14) As UInt16
    ''' <summary>
    ''' Seventy-one words, each set individually. Two runs repeat exactly: slots 22 to 24 equal 47
    ''' to 49, and 26 to 28 equal 51 to 53.
    ''' </summary>
    Public InitValue_Config_1100(70) As UInt16
    ''' <summary>
    ''' Forty words forming one record. Its trailing labels run from Value at 0 to ADDT_Param2 at
    ''' 39.
    ''' </summary>
    Public InitValue_Config_1200(39) As UInt16
    ''' <summary>
    ''' Thirty words that use the first thirty labels of InitValue_Config_1200. The one difference
    ''' is that slot 9 is labelled On-On_No instead of Null.
    ''' </summary>
    Public InitValue_Config_1300(29) As UInt16
    ''' <summary>
    ''' 580 words. A loop writes ten 50-word blocks at 0, 50, …, 450, covering slots 0 to 499. The
    ''' 80-word tail, 500 to 579, is outside the loop's reach and every slot in it is written
    ''' explicitly.
    ''' </summary>
    Public InitValue_Config_1400(579) As UInt16
    ''' <summary>
    ''' 135 words, i.e. nine 15-word groups starting at 0, 15, …, 120. Each group's first word is
    ''' labelled '# param'.
    ''' </summary>
    Public InitValue_Config_2000(134) As UInt16
    ''' <summary>
    ''' Eighty-six words, all written. Only slots 3, 5, 9, 11 and 20 (plus 1) are non-zero. Slots 40
    ''' and 81 carry '# param' labels between repeated label runs.
    ''' </summary>
    Public InitValue_Config_2200(85) As UInt16
    ''' <summary>
    ''' Forty words. The last twelve, 28 to 39, have no labels.
    ''' </summary>
    Public InitValue_Config_2400(39) As UInt16
    ''' <summary>
    ''' Fifty words. Slots 36 to 49 are zeroed explicitly at the end of their block.
    ''' </summary>
    Public InitValue_Config_2500(49) As UInt16
    ''' <summary>
    ''' One hundred words made of five identical 20-word groups at 0, 20, 40, 60 and 80.
    ''' </summary>
    Public InitValue_Config_2600(99) As UInt16
    ''' <summary>
    ''' Fifty words, but SetInitvalue writes only 0 to 23. Every value written here fits in one
    ''' byte.
    ''' </summary>
    Public InitValue_Config_2800(49) As UInt16
    ''' <summary>
    ''' 242 words: a two-word header followed by sixteen 15-word groups, 2 + 16 × 15 = 242.
    ''' </summary>
    Public InitValue_Config_5000(241) As UInt16
    ''' <summary>
    ''' Thirty-four words: a two-word header followed by sixteen two-word pairs, 2 + 16 × 2 = 34.
    ''' </summary>
    Public InitValue_Config_6000(33) As UInt16
    ''' <summary>
    ''' 402 words: a two-word header followed by eight 50-word blocks, 2 + 8 × 50 = 402.
    ''' </summary>
    Public InitValue_Config_7000(401) As UInt16
  
    ''' <summary>
    ''' Fills every array in a fixed order, then builds the fourteen wrappers from the finished
    ''' arrays. Statement order matters. In InitValue_Config_1400 several slots are written two or
    ''' three times, and only the last write survives into the wrapper. Moving an override above the
    ''' loop or the group it replaces would silently restore the earlier value.
    ''' </summary>
    Public Sub SetInitvalue()
        ' Indices 0 to 14 cover all 15 elements, so every slot has a defined value after the call.
        ' Adding a slot means raising the bound at the declaration and the count passed at the
        ' end.
        InitValue_Config_1000(0) = 1
        InitValue_Config_1000(1) = 1
        InitValue_Config_1000(2) = 0
        InitValue_Config_1000(3) = 8
        InitValue_Config_1000(4) = &HA
        InitValue_Config_1000(5) = &HA
        InitValue_Config_1000(6) = 0
        InitValue_Config_1000(7) = &HA
        InitValue_Config_1000(8) = &HA
        InitValue_Config_1000(9) = 0
        InitValue_Config_1000(10) = &H14
        InitValue_Config_1000(11) = 0
        InitValue_Config_1000(12) = 0
        InitValue_Config_1000(13) = 1
        InitValue_Config_1000(14) = 0
        InitValue_Config_1100(0) = 0
        ' Slots 1 to 70 are written in index order. The two 0 assignments at 0 and 5 are still
        ' needed, because they reset values that other code may have changed since a previous
        ' call.
        InitValue_Config_1100(1) = &H49C
        InitValue_Config_1100(2) = &H5DC
        InitValue_Config_1100(3) = &H12C
        InitValue_Config_1100(4) = &H5
        InitValue_Config_1100(5) = 0
        InitValue_Config_1100(6) = &H1
        InitValue_Config_1100(7) = &H474
        InitValue_Config_1100(8) = &H2
        InitValue_Config_1100(9) = 0
        InitValue_Config_1100(10) = &H320
        InitValue_Config_1100(11) = &H3
        InitValue_Config_1100(12) = &H1
        InitValue_Config_1100(13) = &H44C
        InitValue_Config_1100(14) = &H438
        InitValue_Config_1100(15) = &H5
        InitValue_Config_1100(16) = 0
        InitValue_Config_1100(17) = &H35C
        InitValue_Config_1100(18) = &H384
        InitValue_Config_1100(19) = &H5
        InitValue_Config_1100(20) = &HF0
        InitValue_Config_1100(21) = &H1
        ' This triplet &H4B0, &H47E, &H3C appears again at 47 to 49. The next triplet, &H352,
        ' &H384, &H3C at 26 to 28, appears again at 51 to 53. Nothing links the copies, so editing
        ' one leaves the other unchanged.
        InitValue_Config_1100(22) = &H4B0
        InitValue_Config_1100(23) = &H47E
        InitValue_Config_1100(24) = &H3C
        InitValue_Config_1100(25) = &H1
        InitValue_Config_1100(26) = &H352
        InitValue_Config_1100(27) = &H384
        InitValue_Config_1100(28) = &H3C
        InitValue_Config_1100(29) = &H1
        InitValue_Config_1100(30) = &H50
        InitValue_Config_1100(31) = &H64
        InitValue_Config_1100(32) = &HA
        InitValue_Config_1100(33) = &H3
        InitValue_Config_1100(34) = &H2
        InitValue_Config_1100(35) = 0
        InitValue_Config_1100(36) = &HF0
        InitValue_Config_1100(37) = &HC8
        InitValue_Config_1100(38) = &H1
        InitValue_Config_1100(39) = &H3
        InitValue_Config_1100(40) = &H1
        ' &HFFFF is the largest value a UInt16 holds, 65535. Slots 41 and 42 are the only ones in
        ' this array set to it.
        InitValue_Config_1100(41) = &HFFFF
        InitValue_Config_1100(42) = &HFFFF
        InitValue_Config_1100(43) = 0
        InitValue_Config_1100(44) = 0
        InitValue_Config_1100(45) = &HF0
        InitValue_Config_1100(46) = 0
        InitValue_Config_1100(47) = &H4B0
        InitValue_Config_1100(48) = &H47E
        InitValue_Config_1100(49) = &H3C
        InitValue_Config_1100(50) = 0
        InitValue_Config_1100(51) = &H352
        InitValue_Config_1100(52) = &H384
        InitValue_Config_1100(53) = &H3C
        InitValue_Config_1100(54) = 0
        InitValue_Config_1100(55) = &H258
        InitValue_Config_1100(56) = 0
        InitValue_Config_1100(57) = 0
        InitValue_Config_1100(58) = &H5A
        InitValue_Config_1100(59) = 0
        InitValue_Config_1100(60) = 0
        InitValue_Config_1100(61) = 0
        InitValue_Config_1100(62) = &H64
        InitValue_Config_1100(63) = 0
        InitValue_Config_1100(64) = 0
        InitValue_Config_1100(65) = 0
        InitValue_Config_1100(66) = 0
        InitValue_Config_1100(67) = 0
        InitValue_Config_1100(68) = 0
        InitValue_Config_1100(69) = 0
        ' Written in decimal, unlike most neighbours. This is the last slot, index 70, matching
        ' the count 71 passed to the wrapper.
        InitValue_Config_1100(70) = 33
        ' Only 1, 3, 4, 7, 10, 11 and 13 to 23 are non-zero among slots 0 to 29. Slots 30 to 39
        ' all receive &H2020.
        InitValue_Config_1200(0) = 0                             'Value
        InitValue_Config_1200(1) = 1                             'Read_Write
        InitValue_Config_1200(2) = 0                             'Key
        InitValue_Config_1200(3) = &H13E                         'EEPROM_No
        InitValue_Config_1200(4) = 2                             'Type_No
        InitValue_Config_1200(5) = 0                             'Mul_No
        InitValue_Config_1200(6) = 0                             'Valve_No
        InitValue_Config_1200(7) = 2                             'IO_No
        InitValue_Config_1200(8) = 0                             'MOV
        InitValue_Config_1200(9) = 0                             'Null
        InitValue_Config_1200(10) = 1                            'Serialize_numerator
        InitValue_Config_1200(11) = &H12C                        'SampTime
        InitValue_Config_1200(12) = 0                            'CodeType
        InitValue_Config_1200(13) = 3                            'State
        InitValue_Config_1200(14) = &H103                        'LSD
        InitValue_Config_1200(15) = &H608                        'VSD
        InitValue_Config_1200(16) = &H709                        'MSD
        InitValue_Config_1200(17) = &H2829                       'Address_Value
        InitValue_Config_1200(18) = 0                            'Acq_Low_Byte
        InitValue_Config_1200(19) = 0                            'Acq_High_Bytes
        InitValue_Config_1200(20) = &HE12                        'ADTN_Rack1_Curr
        InitValue_Config_1200(21) = &HF13                        'ADTN_Rack2_Curr
        InitValue_Config_1200(22) = &H1014                       'ADTN_Rack3_Curr
        InitValue_Config_1200(23) = &H1115                       'ADTN_Rack4_Curr
        InitValue_Config_1200(24) = 0                            'ADTN_Total_Current
        InitValue_Config_1200(25) = 0                            'ADTN_Mix_Current
        InitValue_Config_1200(26) = 0                            'ADTN_Flow_Current
        InitValue_Config_1200(27) = 0                            'ADTN_Pump2_Current
        InitValue_Config_1200(28) = 0                            'ADTN_Param1
        InitValue_Config_1200(29) = 0                            'ADTN_Param2
        ' &H2020 has equal high and low bytes, both &H20. The same word fills runs of slots in
        ' InitValue_Config_1400, 2000, 2600, 5000 and 7000 too.
        InitValue_Config_1200(30) = &H2020                       'ADDT_Rack1_Curr
        InitValue_Config_1200(31) = &H2020                       'ADDT_Rack2_Curr
        InitValue_Config_1200(32) = &H2020                       'ADDT_Rack3_Curr
        InitValue_Config_1200(33) = &H2020                       'ADDT_Rack4_Curr
        InitValue_Config_1200(34) = &H2020                       'ADDT_Total_Current
        InitValue_Config_1200(35) = &H2020                       'ADDT_Mix_Current
        InitValue_Config_1200(36) = &H2020                       'ADDT_Flow_Current
        InitValue_Config_1200(37) = &H2020                       'ADTD_Pump2_Current
        InitValue_Config_1200(38) = &H2020                       'ADDT_Param1
        InitValue_Config_1200(39) = &H2020                       'ADDT_Param2
        ' Non-zero only at slots 3, 7, 9, 13 and 17. Slots 7, 9 and 17 share the value &H1E.
        InitValue_Config_1300(0) = 0                             'Value
        InitValue_Config_1300(1) = 0                             'Read_Write
        InitValue_Config_1300(2) = 0                             'Key
        InitValue_Config_1300(3) = 1                             'EEPROM_No
        InitValue_Config_1300(4) = 0                             'Type_No
        InitValue_Config_1300(5) = 0                             'Mul_No
        InitValue_Config_1300(6) = 0                             'Valve_No
        InitValue_Config_1300(7) = &H1E                          'IO_No
        InitValue_Config_1300(8) = 0                             'MOV
        InitValue_Config_1300(9) = &H1E                          'On-On_No
        InitValue_Config_1300(10) = 0                            'Serialize_numerator
        InitValue_Config_1300(11) = 0                            'SampTime
        InitValue_Config_1300(12) = 0                            'CodeType
        InitValue_Config_1300(13) = 1                            'State
        InitValue_Config_1300(14) = 0                            'LSD
        InitValue_Config_1300(15) = 0                            'VSD
        InitValue_Config_1300(16) = 0                            'MSD
        InitValue_Config_1300(17) = &H1E                         'Address_Value
        InitValue_Config_1300(18) = 0                            'Acq_Low_Byte
        InitValue_Config_1300(19) = 0                            'Acq_High_Bytes
        InitValue_Config_1300(20) = 0                            'ADTN_Rack1_Curr
        InitValue_Config_1300(21) = 0                            'ADTN_Rack2_Curr
        InitValue_Config_1300(22) = 0                            'ADTN_Rack3_Curr
        InitValue_Config_1300(23) = 0                            'ADTN_Rack4_Curr
        InitValue_Config_1300(24) = 0                            'ADTN_Total_Current
        InitValue_Config_1300(25) = 0                            'ADTN_Mix_Current
        InitValue_Config_1300(26) = 0                            'ADTN_Flow_Current
        InitValue_Config_1300(27) = 0                            'ADTN_Pump2_Current
        InitValue_Config_1300(28) = 0                            'ADTN_Param1
        InitValue_Config_1300(29) = 0                            'ADTN_Param2
        'InitValue_Config_1400
        For i = 0 To 9
            ' Each pass writes offsets 0 to 49 of one block at base 50 × i. For example, i = 3
            ' fills 150 to 199, and the final pass, i = 9, fills 450 to 499. Blocks never overlap
            ' and the tail at 500 is never touched. Everything this loop writes can be overwritten
            ' by the explicit assignments that follow it.
            InitValue_Config_1400(0 + 50 * i) = 0               ' Value
            InitValue_Config_1400(1 + 50 * i) = 0               ' Read_Write
            InitValue_Config_1400(2 + 50 * i) = 0               ' Key
            InitValue_Config_1400(3 + 50 * i) = 0               ' EEPROM_No
            InitValue_Config_1400(4 + 50 * i) = &H64            ' Type_No
            ' The value 5 written at offsets 5 and 8 (Mul_No, MOV) never survives. Later
            ' statements set both offsets to 3 in every block: 5/8, 55/58, 105/108, and 155/158
            ' through 455/458. After the call, all ten blocks hold 3 there.
            InitValue_Config_1400(5 + 50 * i) = 5               ' Mul_No
            InitValue_Config_1400(6 + 50 * i) = 0               ' Valve_No
            InitValue_Config_1400(7 + 50 * i) = &HA             ' IO_No
            InitValue_Config_1400(8 + 50 * i) = 5               ' MOV
            InitValue_Config_1400(9 + 50 * i) = 0               ' On-On_No
            InitValue_Config_1400(10 + 50 * i) = &H5A           ' Serialize_numerator
            InitValue_Config_1400(11 + 50 * i) = &H50           ' SampTime
            InitValue_Config_1400(12 + 50 * i) = 5              ' CodeType
            InitValue_Config_1400(13 + 50 * i) = 0              ' State
            InitValue_Config_1400(14 + 50 * i) = &H14           ' LSD
            InitValue_Config_1400(15 + 50 * i) = &H1E           ' VSD
            InitValue_Config_1400(16 + 50 * i) = 5              ' MSD
            InitValue_Config_1400(17 + 50 * i) = 0              ' Address_Value
            InitValue_Config_1400(18 + 50 * i) = &H15           ' Acq_Low_Byte
            InitValue_Config_1400(19 + 50 * i) = &H1C           ' Acq_High_Bytes
            InitValue_Config_1400(20 + 50 * i) = &H27           ' ADTN_Rack1_Curr
            InitValue_Config_1400(21 + 50 * i) = &H38           ' ADTN_Rack2_Curr
            InitValue_Config_1400(22 + 50 * i) = &H74           ' ADTN_Rack3_Curr
            InitValue_Config_1400(23 + 50 * i) = &H102          ' ADTN_Rack4_Curr
            InitValue_Config_1400(24 + 50 * i) = &H12C          ' ADTN_Total_Current
            InitValue_Config_1400(25 + 50 * i) = &H8C           ' ADTN_Mix_Current
            InitValue_Config_1400(26 + 50 * i) = &H6E           ' ADTN_Flow_Current
            InitValue_Config_1400(27 + 50 * i) = &H64           ' ADTN_Pump2_Current
            InitValue_Config_1400(28 + 50 * i) = &H5A           ' ADTN_Param1
            InitValue_Config_1400(29 + 50 * i) = &H50           ' ADTN_Param2
            InitValue_Config_1400(30 + 50 * i) = &H3C           ' ADDT_Rack1_Curr
            InitValue_Config_1400(31 + 50 * i) = &H28           ' ADDT_Rack2_Curr
            InitValue_Config_1400(32 + 50 * i) = &H14           ' ADDT_Rack3_Curr
            ' Offsets 33 to 42 of every block receive &H2020, and offsets 43 to 49 receive 0.
            InitValue_Config_1400(33 + 50 * i) = &H2020         ' ADDT_Rack4_Curr
            InitValue_Config_1400(34 + 50 * i) = &H2020         ' ADDT_Total_Current
            InitValue_Config_1400(35 + 50 * i) = &H2020         ' ADDT_Mix_Current
            InitValue_Config_1400(36 + 50 * i) = &H2020         ' ADDT_Flow_Current
            InitValue_Config_1400(37 + 50 * i) = &H2020         ' ADTD_Pump2_Current
            InitValue_Config_1400(38 + 50 * i) = &H2020         ' ADDT_Param1
            InitValue_Config_1400(39 + 50 * i) = &H2020         ' ADDT_Param2
            InitValue_Config_1400(40 + 50 * i) = &H2020         ' ADTN_Sampl_Temp_1
            InitValue_Config_1400(41 + 50 * i) = &H2020         ' ADTN_Sampl_Temp_2
            InitValue_Config_1400(42 + 50 * i) = &H2020         ' ADTN_Sampl_Temp_3
            InitValue_Config_1400(43 + 50 * i) = 0              ' Formule1_Par_Amp
            InitValue_Config_1400(44 + 50 * i) = 0              ' Formule1_Par_Add
            InitValue_Config_1400(45 + 50 * i) = 0              ' Formule2_Par_Amp
            InitValue_Config_1400(46 + 50 * i) = 0              ' Formule2_Par_Add
            InitValue_Config_1400(47 + 50 * i) = 0              ' Formule3_Par_Amp
            InitValue_Config_1400(48 + 50 * i) = 0              ' Formule3_Par_Add
            ' Offset 49 has no label. Zeroing it completes the 50-word block, so offset 0 of the
            ' next block starts at 50 × (i + 1).
            InitValue_Config_1400(49 + 50 * i) = 0
        Next
        ' Temp RRT6 et 7
        ' On initialise les __ de formule 2
        InitValue_Config_1400(0) = 1
        ' Block 0 overrides must come after the loop, which would otherwise reset them. Here
        ' offsets 0, 1, 3, 4, 5, 7, 8, 9, 10, 11, 14 and 15 are replaced. Offsets 2, 6, 12, 13 and
        ' 16 to 49 keep the values the loop wrote.
        InitValue_Config_1400(1) = 9
        InitValue_Config_1400(3) = 1
        InitValue_Config_1400(4) = &H62
        ' Sets block 0 offset 5 to 3. Together with offset 8 below, this is the first instance of
        ' the 3 that every block ends up with.
        InitValue_Config_1400(5) = 3
        InitValue_Config_1400(7) = &H32
        InitValue_Config_1400(8) = 3
        InitValue_Config_1400(9) = 1
        InitValue_Config_1400(10) = &H5F
        InitValue_Config_1400(11) = &H5D
        InitValue_Config_1400(14) = &H46
        InitValue_Config_1400(15) = &H4B

        ' On initialise les __ de formule 3
        InitValue_Config_1400(50) = 2
        ' Block 1 occupies 50 to 99, and this group rewrites 50 to 66. Slots 67 to 99 keep the
        ' loop defaults, for instance 67 stays &H74 and 83 stays &H2020.
        InitValue_Config_1400(51) = 9
        InitValue_Config_1400(52) = 0
        InitValue_Config_1400(53) = 0
        ' Offset 4 of block 1 becomes &H3E8, where the loop wrote &H64. The same slot is assigned
        ' &H3E8 again further down.
        InitValue_Config_1400(54) = &H3E8
        InitValue_Config_1400(55) = 3
        InitValue_Config_1400(56) = 1
        InitValue_Config_1400(57) = &H67
        InitValue_Config_1400(58) = 3
        InitValue_Config_1400(59) = 0
        InitValue_Config_1400(60) = &H3B6
        InitValue_Config_1400(61) = &H384
        InitValue_Config_1400(62) = 5
        InitValue_Config_1400(63) = 1
        InitValue_Config_1400(64) = &H7C
        InitValue_Config_1400(65) = &H8A
        InitValue_Config_1400(66) = 5

        'InitValue_Config_1400_parameter 4
        InitValue_Config_1400(100) = 3
        ' Block 2 starts at 100, and this group covers 100 to 116. Three of these slots, 114 to
        ' 116, are rewritten again a little further down with different values.
        InitValue_Config_1400(101) = 4
        InitValue_Config_1400(102) = 0
        InitValue_Config_1400(103) = 0
        InitValue_Config_1400(104) = &H64
        InitValue_Config_1400(105) = 3
        InitValue_Config_1400(106) = 0
        InitValue_Config_1400(107) = 8
        InitValue_Config_1400(108) = 3
        InitValue_Config_1400(109) = 0
        InitValue_Config_1400(110) = &H64
        InitValue_Config_1400(111) = &H64
        InitValue_Config_1400(112) = 5
        InitValue_Config_1400(113) = 1
        ' Slot 113 keeps the 1 written here. Slot 114 is also set to 1 here, but that value is
        ' replaced below: the final content of 114 is &HA.
        InitValue_Config_1400(114) = 1
        InitValue_Config_1400(115) = &HA
        InitValue_Config_1400(116) = &HF

        ' The tail 500 to 579 does not follow the 50-word block layout, and the loop never reaches
        ' it, so each slot is set here one by one. Eight of these slots are rewritten near the end
        ' of the 1400 section: 500, 509, 510, 517, 518, 520, 528 and 551. The values assigned in
        ' this run are therefore not all final.
        InitValue_Config_1400(500) = 0
        InitValue_Config_1400(501) = 1
        InitValue_Config_1400(502) = &H62
        InitValue_Config_1400(503) = 3
        InitValue_Config_1400(504) = 1
        InitValue_Config_1400(505) = &H5F
        InitValue_Config_1400(506) = &H5D
        InitValue_Config_1400(507) = 5
        InitValue_Config_1400(508) = 0
        InitValue_Config_1400(509) = &H46
        InitValue_Config_1400(510) = &H4B
        InitValue_Config_1400(511) = 5
        InitValue_Config_1400(512) = 0
        InitValue_Config_1400(513) = &H32
        InitValue_Config_1400(514) = &H37
        InitValue_Config_1400(515) = &H3C
        InitValue_Config_1400(516) = 0
        InitValue_Config_1400(517) = &H50
        InitValue_Config_1400(518) = &H4B
        InitValue_Config_1400(519) = &H3C
        InitValue_Config_1400(520) = 0
        InitValue_Config_1400(521) = 1
        InitValue_Config_1400(522) = &H67
        InitValue_Config_1400(523) = 3
        InitValue_Config_1400(524) = 1
        InitValue_Config_1400(525) = &H7C
        InitValue_Config_1400(526) = &H8A
        InitValue_Config_1400(527) = 5
        InitValue_Config_1400(528) = 0
        InitValue_Config_1400(529) = 0
        InitValue_Config_1400(530) = &HA
        InitValue_Config_1400(531) = &H50
        InitValue_Config_1400(532) = &H3C
        InitValue_Config_1400(533) = 0
        InitValue_Config_1400(534) = &H3E8
        InitValue_Config_1400(535) = 0
        InitValue_Config_1400(536) = 0
        InitValue_Config_1400(537) = &H9C4
        InitValue_Config_1400(538) = &H7D0
        InitValue_Config_1400(539) = 5
        InitValue_Config_1400(540) = 0
        InitValue_Config_1400(541) = 0
        InitValue_Config_1400(542) = 0
        InitValue_Config_1400(543) = &H7D0
        InitValue_Config_1400(544) = 3
        InitValue_Config_1400(545) = 0
        InitValue_Config_1400(546) = &HC8
        InitValue_Config_1400(547) = 3
        InitValue_Config_1400(548) = 0
        InitValue_Config_1400(549) = 0
        InitValue_Config_1400(550) = &H3E8
        InitValue_Config_1400(551) = 1
        InitValue_Config_1400(552) = &H44C
        InitValue_Config_1400(553) = &H41A
        InitValue_Config_1400(554) = 5
        InitValue_Config_1400(555) = 0
        InitValue_Config_1400(556) = &H4B0
        InitValue_Config_1400(557) = 5
        InitValue_Config_1400(558) = 0
        ' Slots 559 to 565 rise from &H64 to &H2BC in steps of &H64 (100 to 700). After a zero at
        ' 566, slots 567 to 573 rise from &H3E8 to &H1B58 in steps of &H3E8 (1000 to 7000). Slot
        ' 574 is zero again.
        InitValue_Config_1400(559) = &H64
        InitValue_Config_1400(560) = &HC8
        InitValue_Config_1400(561) = &H12C
        InitValue_Config_1400(562) = &H190
        InitValue_Config_1400(563) = &H1F4
        InitValue_Config_1400(564) = &H258
        InitValue_Config_1400(565) = &H2BC
        InitValue_Config_1400(566) = 0
        InitValue_Config_1400(567) = &H3E8
        InitValue_Config_1400(568) = &H7D0
        InitValue_Config_1400(569) = &HBB8
        InitValue_Config_1400(570) = &HFA0
        InitValue_Config_1400(571) = &H1388
        InitValue_Config_1400(572) = &H1770
        InitValue_Config_1400(573) = &H1B58
        InitValue_Config_1400(574) = 0
        InitValue_Config_1400(575) = 1
        InitValue_Config_1400(576) = 0
        InitValue_Config_1400(577) = &H1F4
        InitValue_Config_1400(578) = &H190
        InitValue_Config_1400(579) = 5


        ' re rediriger ici
        InitValue_Config_1400(54) = &H3E8
        ' These repeat, slot for slot, values the block 1 group above already wrote (54, 57, 60,
        ' 61, 64, 65), so the final content is the same either way. If the two groups are ever
        ' edited differently, this later group is the one that wins.
        InitValue_Config_1400(57) = &H67
        InitValue_Config_1400(60) = &H3B6
        InitValue_Config_1400(61) = &H384
        InitValue_Config_1400(64) = &H7C
        InitValue_Config_1400(65) = &H8A

        ' On initialise les valeurs necessaires pour le telechargement du mode modem GSM
        InitValue_Config_1400(114) = &HA
        ' Traced through both writes, slot 114 goes 1 → &HA, slot 115 goes &HA → &HF, and slot 116
        ' goes &HF → 5. The final triple &HA, &HF, 5 is what reaches the wrapper.
        InitValue_Config_1400(115) = &HF
        InitValue_Config_1400(116) = 5

        'ligne de demande de recette
        InitValue_Config_1400(144) = 2

        ' Parametre pour Abaque programmable
        InitValue_Config_1400(155) = 3
        ' Slots 155 and 158 are offsets 5 and 8 of block 3, since 150 + 5 and 150 + 8. The pairs
        ' that follow do the same for blocks 4 to 9, replacing the loop's 5 with 3.
        InitValue_Config_1400(158) = 3

        InitValue_Config_1400(205) = 3
        InitValue_Config_1400(208) = 3

        InitValue_Config_1400(255) = 3
        InitValue_Config_1400(258) = 3

        InitValue_Config_1400(305) = 3
        InitValue_Config_1400(308) = 3

        InitValue_Config_1400(355) = 3
        InitValue_Config_1400(358) = 3

        InitValue_Config_1400(405) = 3
        InitValue_Config_1400(408) = 3

        InitValue_Config_1400(455) = 3
        InitValue_Config_1400(458) = 3

        ' Changes 500 from the 0 set in the tail run to 1. Like the lines below, it must stay
        ' after that run for its value to hold.
        InitValue_Config_1400(500) = 1

        ' Slot 509 goes from &H46 to &HA, and slot 510 from &H4B to &H19.
        InitValue_Config_1400(509) = &HA
        InitValue_Config_1400(510) = &H19
        ' The tail run first set 517 to &H50 and 518 to &H4B. These lines leave 517 at &H5F and
        ' 518 at &H5C.
        InitValue_Config_1400(517) = &H5F   'Ph4 TD 095 rond
        InitValue_Config_1400(518) = &H5C    '092  095PH3 TG
        ' Slot 520 goes from 0 to 2.
        InitValue_Config_1400(520) = 2

        ' Slot 528 goes from 0 to 3.
        InitValue_Config_1400(528) = 3

        ' Slot 551 goes from 1 back to 0. This is the last write to InitValue_Config_1400, so the
        ' array is final from here on.
        InitValue_Config_1400(551) = 0

        ' Nine 15-word groups, each starting with a '# param' word. The first three groups get
        ' &H1C, &H1A and &H1B, and the rest get 1 or 0. Offset 4 of every group is &H14, and
        ' offsets 5 to 14 are always &H2020.
        InitValue_Config_2000(0) = &H1C                          '# param
        InitValue_Config_2000(1) = 0                             'Value
        InitValue_Config_2000(2) = 0                             'Read_Write
        InitValue_Config_2000(3) = 0                             'Key
        InitValue_Config_2000(4) = &H14                          'EEPROM_No
        InitValue_Config_2000(5) = &H2020                        'Type_No
        InitValue_Config_2000(6) = &H2020                        'Mul_No
        InitValue_Config_2000(7) = &H2020                        'Valve_No
        InitValue_Config_2000(8) = &H2020                        'IO_No
        InitValue_Config_2000(9) = &H2020                        'MOV
        InitValue_Config_2000(10) = &H2020                       'Null
        InitValue_Config_2000(11) = &H2020                       'Serialize_numerator
        InitValue_Config_2000(12) = &H2020                       'SampTime
        InitValue_Config_2000(13) = &H2020                       'CodeType
        InitValue_Config_2000(14) = &H2020                       'State
        InitValue_Config_2000(15) = &H1A                         '# param
        InitValue_Config_2000(16) = 0                            'Value
        InitValue_Config_2000(17) = 0                            'Read_Write
        InitValue_Config_2000(18) = 0                            'Key
        InitValue_Config_2000(19) = &H14                         'EEPROM_No
        InitValue_Config_2000(20) = &H2020                       'Type_No
        InitValue_Config_2000(21) = &H2020                       'Mul_No
        InitValue_Config_2000(22) = &H2020                       'Valve_No
        InitValue_Config_2000(23) = &H2020                       'IO_No
        InitValue_Config_2000(24) = &H2020                       'MOV
        InitValue_Config_2000(25) = &H2020                       'Null
        InitValue_Config_2000(26) = &H2020                       'Serialize_numerator
        InitValue_Config_2000(27) = &H2020                       'SampTime
        InitValue_Config_2000(28) = &H2020                       'CodeType
        InitValue_Config_2000(29) = &H2020                       'State
        InitValue_Config_2000(30) = &H1B                         '# param
        InitValue_Config_2000(31) = 0                            'Value
        InitValue_Config_2000(32) = 0                            'Read_Write
        InitValue_Config_2000(33) = 0                            'Key
        InitValue_Config_2000(34) = &H14                         'EEPROM_No
        InitValue_Config_2000(35) = &H2020                       'Type_No
        InitValue_Config_2000(36) = &H2020                       'Mul_No
        InitValue_Config_2000(37) = &H2020                       'Valve_No
        InitValue_Config_2000(38) = &H2020                       'IO_No
        InitValue_Config_2000(39) = &H2020                       'MOV
        InitValue_Config_2000(40) = &H2020                       'Null
        InitValue_Config_2000(41) = &H2020                       'Serialize_numerator
        InitValue_Config_2000(42) = &H2020                       'SampTime
        InitValue_Config_2000(43) = &H2020                       'CodeType
        InitValue_Config_2000(44) = &H2020                       'State
        ' Groups 3 to 5 (bases 45, 60, 75) are the only ones with Read_Write 2. Their Key slot
        ' counts 0, 1, 2 across them. All other groups keep both slots at 0.
        InitValue_Config_2000(45) = 1                            '# param
        InitValue_Config_2000(46) = 0                            'Value
        InitValue_Config_2000(47) = 2                            'Read_Write
        InitValue_Config_2000(48) = 0                            'Key
        InitValue_Config_2000(49) = &H14                         'EEPROM_No
        InitValue_Config_2000(50) = &H2020                       'Type_No
        InitValue_Config_2000(51) = &H2020                       'Mul_No
        InitValue_Config_2000(52) = &H2020                       'Valve_No
        InitValue_Config_2000(53) = &H2020                       'IO_No
        InitValue_Config_2000(54) = &H2020                       'MOV
        InitValue_Config_2000(55) = &H2020                       'Null
        InitValue_Config_2000(56) = &H2020                       'Serialize_numerator
        InitValue_Config_2000(57) = &H2020                       'SampTime
        InitValue_Config_2000(58) = &H2020                       'CodeType
        InitValue_Config_2000(59) = &H2020                       'State
        InitValue_Config_2000(60) = 0                            '# param
        InitValue_Config_2000(61) = 0                            'Value
        InitValue_Config_2000(62) = 2                            'Read_Write
        InitValue_Config_2000(63) = 1                            'Key
        InitValue_Config_2000(64) = &H14                         'EEPROM_No
        InitValue_Config_2000(65) = &H2020                       'Type_No
        InitValue_Config_2000(66) = &H2020                       'Mul_No
        InitValue_Config_2000(67) = &H2020                       'Valve_No
        InitValue_Config_2000(68) = &H2020                       'IO_No
        InitValue_Config_2000(69) = &H2020                       'MOV
        InitValue_Config_2000(70) = &H2020                       'Null
        InitValue_Config_2000(71) = &H2020                       'Serialize_numerator
        InitValue_Config_2000(72) = &H2020                       'SampTime
        InitValue_Config_2000(73) = &H2020                       'CodeType
        InitValue_Config_2000(74) = &H2020                       'State
        InitValue_Config_2000(75) = 0                            '# param
        InitValue_Config_2000(76) = 0                            'Value
        InitValue_Config_2000(77) = 2                            'Read_Write
        InitValue_Config_2000(78) = 2                            'Key
        InitValue_Config_2000(79) = &H14                         'EEPROM_No
        InitValue_Config_2000(80) = &H2020                       'Type_No
        InitValue_Config_2000(81) = &H2020                       'Mul_No
        InitValue_Config_2000(82) = &H2020                       'Valve_No
        InitValue_Config_2000(83) = &H2020                       'IO_No
        InitValue_Config_2000(84) = &H2020                       'MOV
        InitValue_Config_2000(85) = &H2020                       'Null
        InitValue_Config_2000(86) = &H2020                       'Serialize_numerator
        InitValue_Config_2000(87) = &H2020                       'SampTime
        InitValue_Config_2000(88) = &H2020                       'CodeType
        InitValue_Config_2000(89) = &H2020                       'State
        InitValue_Config_2000(90) = 0                            '# param
        InitValue_Config_2000(91) = 0                            'Value
        InitValue_Config_2000(92) = 0                            'Read_Write
        InitValue_Config_2000(93) = 0                            'Key
        InitValue_Config_2000(94) = &H14                         'EEPROM_No
        InitValue_Config_2000(95) = &H2020                       'Type_No
        InitValue_Config_2000(96) = &H2020                       'Mul_No
        InitValue_Config_2000(97) = &H2020                       'Valve_No
        InitValue_Config_2000(98) = &H2020                       'IO_No
        InitValue_Config_2000(99) = &H2020                       'MOV
        InitValue_Config_2000(100) = &H2020                      'Null
        InitValue_Config_2000(101) = &H2020                      'Serialize_numerator
        InitValue_Config_2000(102) = &H2020                      'SampTime
        InitValue_Config_2000(103) = &H2020                      'CodeType
        InitValue_Config_2000(104) = &H2020                      'State
        InitValue_Config_2000(105) = 0                           '# param
        InitValue_Config_2000(106) = 0                           'Value
        InitValue_Config_2000(107) = 0                           'Read_Write
        InitValue_Config_2000(108) = 0                           'Key
        InitValue_Config_2000(109) = &H14                        'EEPROM_No
        InitValue_Config_2000(110) = &H2020                      'Type_No
        InitValue_Config_2000(111) = &H2020                      'Mul_No
        InitValue_Config_2000(112) = &H2020                      'Valve_No
        InitValue_Config_2000(113) = &H2020                      'IO_No
        InitValue_Config_2000(114) = &H2020                      'MOV
        InitValue_Config_2000(115) = &H2020                      'Null
        InitValue_Config_2000(116) = &H2020                      'Serialize_numerator
        InitValue_Config_2000(117) = &H2020                      'SampTime
        InitValue_Config_2000(118) = &H2020                      'CodeType
        InitValue_Config_2000(119) = &H2020                      'State
        InitValue_Config_2000(120) = 0                           '# param
        InitValue_Config_2000(121) = 0                           'Value
        InitValue_Config_2000(122) = 0                           'Read_Write
        InitValue_Config_2000(123) = 0                           'Key
        InitValue_Config_2000(124) = &H14                        'EEPROM_No
        InitValue_Config_2000(125) = &H2020                      'Type_No
        InitValue_Config_2000(126) = &H2020                      'Mul_No
        InitValue_Config_2000(127) = &H2020                      'Valve_No
        InitValue_Config_2000(128) = &H2020                      'IO_No
        InitValue_Config_2000(129) = &H2020                      'MOV
        InitValue_Config_2000(130) = &H2020                      'Null
        InitValue_Config_2000(131) = &H2020                      'Serialize_numerator
        InitValue_Config_2000(132) = &H2020                      'SampTime
        InitValue_Config_2000(133) = &H2020                      'CodeType
        InitValue_Config_2000(134) = &H2020                      'State
        ' Non-zero only at 1, 3, 5, 9, 11 and 20. All 86 slots are assigned, so a repeated call
        ' also clears anything written into them since the last call.
        InitValue_Config_2200(0) = 0                             'Value
        InitValue_Config_2200(1) = 1                             'Read_Write
        InitValue_Config_2200(2) = 0                             'Key
        InitValue_Config_2200(3) = &H23                          'EEPROM_No
        InitValue_Config_2200(4) = 0                             'Type_No
        InitValue_Config_2200(5) = &H1D                          'Mul_No
        InitValue_Config_2200(6) = 0                             'Valve_No
        InitValue_Config_2200(7) = 0                             'IO_No
        InitValue_Config_2200(8) = 0                             'MOV
        InitValue_Config_2200(9) = &H26                          'Null
        InitValue_Config_2200(10) = 0                            'Serialize_numerator
        InitValue_Config_2200(11) = &H30                         'SampTime
        InitValue_Config_2200(12) = 0                            'CodeType
        InitValue_Config_2200(13) = 0                            'State
        InitValue_Config_2200(14) = 0                            'LSD
        InitValue_Config_2200(15) = 0                            'VSD
        InitValue_Config_2200(16) = 0                            'MSD
        InitValue_Config_2200(17) = 0                            'Address_Value
        InitValue_Config_2200(18) = 0                            'Acq_Low_Byte
        InitValue_Config_2200(19) = 0                            'Acq_High_Bytes
        InitValue_Config_2200(20) = 2                            'ADTN_Rack1_Curr
        InitValue_Config_2200(21) = 0                            'ADTN_Rack2_Curr
        InitValue_Config_2200(22) = 0                            'ADTN_Rack3_Curr
        InitValue_Config_2200(23) = 0                            'ADTN_Rack4_Curr
        InitValue_Config_2200(24) = 0                            'ADTN_Total_Current
        InitValue_Config_2200(25) = 0                            'ADTN_Mix_Current
        InitValue_Config_2200(26) = 0                            'ADTN_Flow_Current
        InitValue_Config_2200(27) = 0                            'ADTN_Pump2_Current
        InitValue_Config_2200(28) = 0                            'ADTN_Param1
        InitValue_Config_2200(29) = 0                            'ADTN_Param2
        InitValue_Config_2200(30) = 0                            'ADDT_Rack1_Curr
        InitValue_Config_2200(31) = 0                            'ADDT_Rack2_Curr
        InitValue_Config_2200(32) = 0                            'ADDT_Rack3_Curr
        InitValue_Config_2200(33) = 0                            'ADDT_Rack4_Curr
        InitValue_Config_2200(34) = 0                            'ADDT_Total_Current
        InitValue_Config_2200(35) = 0                            'ADDT_Mix_Current
        InitValue_Config_2200(36) = 0                            'ADDT_Flow_Current
        InitValue_Config_2200(37) = 0                            'ADTD_Pump2_Current
        InitValue_Config_2200(38) = 0                            'ADDT_Param1
        InitValue_Config_2200(39) = 0                            'ADDT_Param2
        ' From here the labels restart: '# param' at 40, a full label run at 41 to 80, '# param'
        ' at 81, and the start of another run at 82 to 85. Every value in this stretch is zero.
        InitValue_Config_2200(40) = 0                            '# param
        InitValue_Config_2200(41) = 0                            'Value
        InitValue_Config_2200(42) = 0                            'Read_Write
        InitValue_Config_2200(43) = 0                            'Key
        InitValue_Config_2200(44) = 0                            'EEPROM_No
        InitValue_Config_2200(45) = 0                            'Type_No
        InitValue_Config_2200(46) = 0                            'Mul_No
        InitValue_Config_2200(47) = 0                            'Valve_No
        InitValue_Config_2200(48) = 0                            'IO_No
        InitValue_Config_2200(49) = 0                            'MOV
        InitValue_Config_2200(50) = 0                            'Null
        InitValue_Config_2200(51) = 0                            'Serialize_numerator
        InitValue_Config_2200(52) = 0                            'SampTime
        InitValue_Config_2200(53) = 0                            'CodeType
        InitValue_Config_2200(54) = 0                            'State
        InitValue_Config_2200(55) = 0                            'LSD
        InitValue_Config_2200(56) = 0                            'VSD
        InitValue_Config_2200(57) = 0                            'MSD
        InitValue_Config_2200(58) = 0                            'Address_Value
        InitValue_Config_2200(59) = 0                            'Acq_Low_Byte
        InitValue_Config_2200(60) = 0                            'Acq_High_Bytes
        InitValue_Config_2200(61) = 0                            'ADTN_Rack1_Curr
        InitValue_Config_2200(62) = 0                            'ADTN_Rack2_Curr
        InitValue_Config_2200(63) = 0                            'ADTN_Rack3_Curr
        InitValue_Config_2200(64) = 0                            'ADTN_Rack4_Curr
        InitValue_Config_2200(65) = 0                            'ADTN_Total_Current
        InitValue_Config_2200(66) = 0                            'ADTN_Mix_Current
        InitValue_Config_2200(67) = 0                            'ADTN_Flow_Current
        InitValue_Config_2200(68) = 0                            'ADTN_Pump2_Current
        InitValue_Config_2200(69) = 0                            'ADTN_Param1
        InitValue_Config_2200(70) = 0                            'ADTN_Param2
        InitValue_Config_2200(71) = 0                            'ADDT_Rack1_Curr
        InitValue_Config_2200(72) = 0                            'ADDT_Rack2_Curr
        InitValue_Config_2200(73) = 0                            'ADDT_Rack3_Curr
        InitValue_Config_2200(74) = 0                            'ADDT_Rack4_Curr
        InitValue_Config_2200(75) = 0                            'ADDT_Total_Current
        InitValue_Config_2200(76) = 0                            'ADDT_Mix_Current
        InitValue_Config_2200(77) = 0                            'ADDT_Flow_Current
        InitValue_Config_2200(78) = 0                            'ADTD_Pump2_Current
        InitValue_Config_2200(79) = 0                            'ADDT_Param1
        InitValue_Config_2200(80) = 0                            'ADDT_Param2
        InitValue_Config_2200(81) = 0                            '# param
        InitValue_Config_2200(82) = 0                            'Value
        InitValue_Config_2200(83) = 0                            'Read_Write
        InitValue_Config_2200(84) = 0                            'Key
        InitValue_Config_2200(85) = 0                            'EEPROM_No

        ' Index 0 is labelled Param_No. Slots 20 to 24 are unlabelled and hold &HC8, &H14, &H14,
        ' &H96 and &H96.
        InitValue_Config_2400(0) = 2                    ' Param_No
        InitValue_Config_2400(1) = 0                    ' Value      0x00 15
        InitValue_Config_2400(2) = 0                    ' Read_Write 0x00 16
        InitValue_Config_2400(3) = &H14                 ' Key        0x05 17
        InitValue_Config_2400(4) = 0                    ' EEPROM_No  0x0b 1A
        InitValue_Config_2400(5) = 5                    ' Type_No    0x0a 1B
        InitValue_Config_2400(6) = 5                    ' Mul_No     0x00 1C
        InitValue_Config_2400(7) = &H35                 ' Valve_No   0x00 1D
        InitValue_Config_2400(8) = 0                    ' IO_No      0x35 1E
        InitValue_Config_2400(9) = 0                    ' Moving flag
        InitValue_Config_2400(10) = 0                   ' Moving modifying flag
        InitValue_Config_2400(11) = &H14                ' Moving Base TempoRead_Write  0x14
        InitValue_Config_2400(12) = 0                   ' Tack Time Flag
        InitValue_Config_2400(13) = &H14                ' 0x14 18
        InitValue_Config_2400(14) = &H14                ' Acquisition Conformed Time 1    0x14
        InitValue_Config_2400(15) = &HA                 ' Base pump 1                                 0x0A 20
        InitValue_Config_2400(16) = &HA                 ' Base Pump 2
        InitValue_Config_2400(17) = &HA                 ' Seuil mini Pressure
        InitValue_Config_2400(18) = &H32                ' Base_Pression
        InitValue_Config_2400(19) = &H32                ' Base_Mixer
        InitValue_Config_2400(20) = &HC8
        InitValue_Config_2400(21) = &H14
        InitValue_Config_2400(22) = &H14
        InitValue_Config_2400(23) = &H96
        InitValue_Config_2400(24) = &H96
        InitValue_Config_2400(25) = 0                  ' ADTN_Sampl_Temp_1
        InitValue_Config_2400(26) = 0                  ' ADTN_Sampl_Temp_2
        InitValue_Config_2400(27) = 0                  ' ADTN_Sampl_Temp_3

        ' Slots 28 to 33 are 1, 0, 0, &H3E8, 0, 0. Slots 34 to 39 then alternate &H3E8 and &H5DC
        ' three times.
        InitValue_Config_2400(28) = 1
        InitValue_Config_2400(29) = 0
        InitValue_Config_2400(30) = 0
        InitValue_Config_2400(31) = &H3E8
        InitValue_Config_2400(32) = 0
        InitValue_Config_2400(33) = 0
        InitValue_Config_2400(34) = &H3E8
        InitValue_Config_2400(35) = &H5DC
        InitValue_Config_2400(36) = &H3E8
        InitValue_Config_2400(37) = &H5DC
        InitValue_Config_2400(38) = &H3E8
        InitValue_Config_2400(39) = &H5DC

        ' Slots 0 and 1 equal InitValue_Config_1100 slots 0 and 1. Slots 3 to 16 equal
        ' InitValue_Config_1100 slots 6 to 19, offset by three; for example, 2500(10) and 1100(13)
        ' are both &H44C. The two arrays are set independently, so a change to one is not
        ' mirrored.
        InitValue_Config_2500(0) = 0                ' Value      0x00 15
        InitValue_Config_2500(1) = &H49C            ' Read_Write 0x00 16
        InitValue_Config_2500(2) = &H1F4            ' Key        0x05 17
        InitValue_Config_2500(3) = 1               ' EEPROM_No  0x0b 1A
        InitValue_Config_2500(4) = &H474           ' Type_No    0x0a 1B
        InitValue_Config_2500(5) = 2               ' Mul_No     0x00 1C
        InitValue_Config_2500(6) = 0                ' Valve_No   0x00 1D
        InitValue_Config_2500(7) = &H320           ' IO_No      0x35 1E
        InitValue_Config_2500(8) = 3               ' Moving flag
        InitValue_Config_2500(9) = 1               ' Moving modifying flag
        InitValue_Config_2500(10) = &H44C          ' Moving Base TempoRead_Write  0x14
        InitValue_Config_2500(11) = &H438                    ' 18
        InitValue_Config_2500(12) = 5               ' Acquisition Conformed Time 1    0x14
        InitValue_Config_2500(13) = 0                     ' 0x0A 20
        InitValue_Config_2500(14) = &H35C           ' Base pump 2
        InitValue_Config_2500(15) = &H384           ' Seuil mini Pressure
        InitValue_Config_2500(16) = 5  ' Base_Pression
        InitValue_Config_2500(17) = 1              ' Base_Mixeur
        InitValue_Config_2500(18) = &H5A
        InitValue_Config_2500(19) = &H55
        InitValue_Config_2500(20) = 5
        InitValue_Config_2500(21) = &H50
        InitValue_Config_2500(22) = &H6E
        InitValue_Config_2500(23) = &H12C
        InitValue_Config_2500(24) = &H258
        InitValue_Config_2500(25) = &H2B8
        InitValue_Config_2500(26) = &H20B
        InitValue_Config_2500(27) = &H177
        InitValue_Config_2500(28) = &H120
        InitValue_Config_2500(29) = &HA
        InitValue_Config_2500(30) = &H3E8
        InitValue_Config_2500(31) = &H64
        InitValue_Config_2500(32) = &HC8
        InitValue_Config_2500(33) = &HA     ' ADTN_Sampl_Temp_1
        InitValue_Config_2500(34) = 0      ' ADTN_Sampl_Temp_2
        InitValue_Config_2500(35) = 0      ' ADTN_Sampl_Temp_3

        ' reinit toutes les valeurs aprés basetimemodif.
        InitValue_Config_2500(36) = 0
        ' Fourteen slots, 36 to 49, are cleared one by one. Because they are explicit, a repeated
        ' call resets them even if other code filled them.
        InitValue_Config_2500(37) = 0
        InitValue_Config_2500(38) = 0
        InitValue_Config_2500(39) = 0
        InitValue_Config_2500(40) = 0
        InitValue_Config_2500(41) = 0
        InitValue_Config_2500(42) = 0
        InitValue_Config_2500(43) = 0
        InitValue_Config_2500(44) = 0
        InitValue_Config_2500(45) = 0
        InitValue_Config_2500(46) = 0
        InitValue_Config_2500(47) = 0
        InitValue_Config_2500(48) = 0
        InitValue_Config_2500(49) = 0

        ' Each 20-word group repeats the same content: 0, 30 (decimal, which is &H1E), 0, &HA, 0,
        ' 2, then four zeros, then ten &H2020. The group bases are 0, 20, 40, 60 and 80; group 3,
        ' for example, starts at 60.
        InitValue_Config_2600(0) = 0                  ' Value
        InitValue_Config_2600(1) = 30                 ' Read_Write
        InitValue_Config_2600(2) = 0                  ' Key
        InitValue_Config_2600(3) = &HA                ' EEPROM_No
        InitValue_Config_2600(4) = 0                  ' Type_No
        InitValue_Config_2600(5) = 2                  ' Mul_No
        InitValue_Config_2600(6) = 0                  ' Valve_No
        InitValue_Config_2600(7) = 0                  ' IO_No
        InitValue_Config_2600(8) = 0                  ' MOV
        InitValue_Config_2600(9) = 0                  ' ON-ON
        ' Offsets 10 to 19 of each group receive &H2020. The last group ends at 99, the array's
        ' upper bound.
        InitValue_Config_2600(10) = &H2020            ' N_Serial
        InitValue_Config_2600(11) = &H2020            ' Param Test Co
        InitValue_Config_2600(12) = &H2020
        InitValue_Config_2600(13) = &H2020
        InitValue_Config_2600(14) = &H2020
        InitValue_Config_2600(15) = &H2020
        InitValue_Config_2600(16) = &H2020
        InitValue_Config_2600(17) = &H2020
        InitValue_Config_2600(18) = &H2020
        InitValue_Config_2600(19) = &H2020
        InitValue_Config_2600(20) = 0                 ' Value
        InitValue_Config_2600(21) = 30                ' Read_Write
        InitValue_Config_2600(22) = 0                 ' Key
        InitValue_Config_2600(23) = &HA               ' EEPROM_No
        InitValue_Config_2600(24) = 0                 ' Type_No
        InitValue_Config_2600(25) = 2                 ' Mul_No
        InitValue_Config_2600(26) = 0                 ' Valve_No
        InitValue_Config_2600(27) = 0                 ' IO_No
        InitValue_Config_2600(28) = 0                 ' MOV
        InitValue_Config_2600(29) = 0                 ' ON-ON
        InitValue_Config_2600(30) = &H2020            ' N_Serial
        InitValue_Config_2600(31) = &H2020            ' Param Test Co
        InitValue_Config_2600(32) = &H2020
        InitValue_Config_2600(33) = &H2020
        InitValue_Config_2600(34) = &H2020
        InitValue_Config_2600(35) = &H2020
        InitValue_Config_2600(36) = &H2020
        InitValue_Config_2600(37) = &H2020
        InitValue_Config_2600(38) = &H2020
        InitValue_Config_2600(39) = &H2020
        InitValue_Config_2600(40) = 0                 ' Value
        InitValue_Config_2600(41) = 30                ' Read_Write
        InitValue_Config_2600(42) = 0                 ' Key
        InitValue_Config_2600(43) = &HA               ' EEPROM_No
        InitValue_Config_2600(44) = 0                 ' Type_No
        InitValue_Config_2600(45) = 2                 ' Mul_No
        InitValue_Config_2600(46) = 0                 ' Valve_No
        InitValue_Config_2600(47) = 0                 ' IO_No
        InitValue_Config_2600(48) = 0                 ' MOV
        InitValue_Config_2600(49) = 0                 ' ON-ON
        InitValue_Config_2600(50) = &H2020            ' N_Serial
        InitValue_Config_2600(51) = &H2020            ' Param Test Co
        InitValue_Config_2600(52) = &H2020
        InitValue_Config_2600(53) = &H2020
        InitValue_Config_2600(54) = &H2020
        InitValue_Config_2600(55) = &H2020
        InitValue_Config_2600(56) = &H2020
        InitValue_Config_2600(57) = &H2020
        InitValue_Config_2600(58) = &H2020
        InitValue_Config_2600(59) = &H2020
        InitValue_Config_2600(60) = 0                 ' Value
        InitValue_Config_2600(61) = 30                ' Read_Write
        InitValue_Config_2600(62) = 0                 ' Key
        InitValue_Config_2600(63) = &HA               ' EEPROM_No
        InitValue_Config_2600(64) = 0                 ' Type_No
        InitValue_Config_2600(65) = 2                 ' Mul_No
        InitValue_Config_2600(66) = 0                 ' Valve_No
        InitValue_Config_2600(67) = 0                 ' IO_No
        InitValue_Config_2600(68) = 0                 ' MOV
        InitValue_Config_2600(69) = 0                 ' ON-ON
        InitValue_Config_2600(70) = &H2020            ' N_Serial
        InitValue_Config_2600(71) = &H2020            ' Param Test Co
        InitValue_Config_2600(72) = &H2020
        InitValue_Config_2600(73) = &H2020
        InitValue_Config_2600(74) = &H2020
        InitValue_Config_2600(75) = &H2020
        InitValue_Config_2600(76) = &H2020
        InitValue_Config_2600(77) = &H2020
        InitValue_Config_2600(78) = &H2020
        InitValue_Config_2600(79) = &H2020
        InitValue_Config_2600(80) = 0                 ' Value
        InitValue_Config_2600(81) = 30                ' Read_Write
        InitValue_Config_2600(82) = 0                 ' Key
        InitValue_Config_2600(83) = &HA               ' EEPROM_No
        InitValue_Config_2600(84) = 0                 ' Type_No
        InitValue_Config_2600(85) = 2                 ' Mul_No
        InitValue_Config_2600(86) = 0                 ' Valve_No
        InitValue_Config_2600(87) = 0                 ' IO_No
        InitValue_Config_2600(88) = 0                 ' MOV
        InitValue_Config_2600(89) = 0                 ' ON-ON
        InitValue_Config_2600(90) = &H2020            ' N_Serial
        InitValue_Config_2600(91) = &H2020            ' Param Test Co
        InitValue_Config_2600(92) = &H2020
        InitValue_Config_2600(93) = &H2020
        InitValue_Config_2600(94) = &H2020
        InitValue_Config_2600(95) = &H2020
        InitValue_Config_2600(96) = &H2020
        InitValue_Config_2600(97) = &H2020
        InitValue_Config_2600(98) = &H2020
        InitValue_Config_2600(99) = &H2020

        ' Only slots 0 to 23 are assigned. Slots 24 to 49 keep whatever the array already holds:
        ' zero on first use, since a new UInt16 array starts zeroed. A repeated call does not
        ' reset them, even though the wrapper is built with all 50. Each address byte sits in its
        ' own element.
        InitValue_Config_2800(0) = 0         ' param 1      0x00 15
        InitValue_Config_2800(1) = 0         ' param 2        0x00 16
        InitValue_Config_2800(2) = &HC0         ' IP Adresse 1st    1        0x05 17
        InitValue_Config_2800(3) = &HA8    ' Ip adress 2nd     2 0x0b 1A
        InitValue_Config_2800(4) = 0      ' Ip adress 3rd        3 0x0a 1B
        InitValue_Config_2800(5) = &H64 ' Ip adress 4th         4 0x00 1C
        InitValue_Config_2800(6) = 0  ' Device Nr  1         5 0x00 1D
        InitValue_Config_2800(7) = 8   ' Device Nr  2             6 0x35 1E
        InitValue_Config_2800(8) = &HDC         ' MOV                    7
        InitValue_Config_2800(9) = &H22         ' ON-ON                  8
        InitValue_Config_2800(10) = &HA3     ' N_Serial               9
        InitValue_Config_2800(11) = &HE3     ' Param Test Code        10
        ' Slots 12 to 14 hold &HFF and slot 15 holds 0. After that, slot 16 starts a second
        ' address run.
        InitValue_Config_2800(12) = &HFF     ' 0x0B 1A                11
        InitValue_Config_2800(13) = &HFF     ' 0x0A 20                12
        InitValue_Config_2800(14) = &HFF     '                        13
        InitValue_Config_2800(15) = 0
        ' Slots 16 to 19 follow the same four-byte layout as 2 to 5. They match in the first three
        ' bytes and differ only in the fourth.
        InitValue_Config_2800(16) = &HC0         ' IP Adresse 1st    14       0x05 17
        InitValue_Config_2800(17) = &HA8              ' Ip adress 2nd     15 0x0b 1A
        InitValue_Config_2800(18) = 0                       ' Ip adress 3rd        16 0x0a 1B
        InitValue_Config_2800(19) = 2                    ' Ip adress 4th         17 0x00 1C
        InitValue_Config_2800(20) = &HD3                     ' Device Nr  1          18   0x00 1D
        InitValue_Config_2800(21) = &H8A                       ' Device Nr  2          19   0x35 1E
        InitValue_Config_2800(22) = &H18                       ' MOV                   20
        InitValue_Config_2800(23) = &H42

        ' Header words 0 and 1 come before the 15-word groups.
        InitValue_Config_5000(0) = 0
        InitValue_Config_5000(1) = 0
        ' Group i occupies 2 + 15 × i through 16 + 15 × i. For i = 15 that is 227 to 241, which is
        ' exactly the declared upper bound. Each group has the same shape as the
        ' InitValue_Config_2000 groups, with &H14 at offset 4 and &H2020 at offsets 5 to 14.
        For i = 0 To 15
            InitValue_Config_5000(2 + i * 15) = 0
            InitValue_Config_5000(3 + i * 15) = 0
            ' Offsets 2 and 3 of every group hold 3 and 4. In InitValue_Config_2000 these same
            ' positions carry the varying Read_Write and Key values.
            InitValue_Config_5000(4 + i * 15) = 3
            InitValue_Config_5000(5 + i * 15) = 4
            InitValue_Config_5000(6 + i * 15) = &H14
            InitValue_Config_5000(7 + i * 15) = &H2020
            InitValue_Config_5000(8 + i * 15) = &H2020
            InitValue_Config_5000(9 + i * 15) = &H2020
            InitValue_Config_5000(10 + i * 15) = &H2020
            InitValue_Config_5000(11 + i * 15) = &H2020
            InitValue_Config_5000(12 + i * 15) = &H2020
            InitValue_Config_5000(13 + i * 15) = &H2020
            InitValue_Config_5000(14 + i * 15) = &H2020
            InitValue_Config_5000(15 + i * 15) = &H2020
            InitValue_Config_5000(16 + i * 15) = &H2020
        Next

        ' The two header words come before the sixteen pairs.
        InitValue_Config_6000(0) = 0     ' initialisation

        InitValue_Config_6000(1) = 0     ' initialisation

        ' Pair i sits at 2 + 2 × i and 3 + 2 × i, so i = 15 writes 32 and 33, the last two slots.
        ' Every slot ends at zero, and being explicit, these writes clear earlier contents on a
        ' repeated call.
        For i = 0 To 15
            InitValue_Config_6000(2 + i * 2) = 0
            InitValue_Config_6000(3 + i * 2) = 0
        Next
        ' The two header words come before the eight 50-word blocks.
        InitValue_Config_7000(0) = 0                  ' Value      0x00 15
        InitValue_Config_7000(1) = 0                  ' Read_Write 0x00 16
        ' Block i covers 2 + 50 × i through 51 + 50 × i, so i = 7 ends at 401, the upper bound.
        ' Offset k of a block holds the same value that InitValue_Config_1400 offset k ends up
        ' with in its loop-filled slots. Offsets 5 and 8 get 3 here directly, where 1400 gets 3
        ' only through its later overrides.
        For i = 0 To 7
            InitValue_Config_7000(2 + i * 50) = 0      ' Key        0x05 17
            InitValue_Config_7000(3 + i * 50) = 0                  ' EEPROM_No  0x0b 1A
            InitValue_Config_7000(4 + i * 50) = 0                  ' Type_No    0x0a 1B
            InitValue_Config_7000(5 + i * 50) = 0                  ' Mul_No     0x00 1C
            InitValue_Config_7000(6 + i * 50) = &H64                  ' Valve_No   0x00 1D
            ' Offset 5 of the block is set directly to 3, whereas InitValue_Config_1400 reaches 3
            ' at offset 5 only by overriding its loop value of 5.
            InitValue_Config_7000(7 + i * 50) = 3                  ' IO_No      0x35 1E
            InitValue_Config_7000(8 + i * 50) = 0                  ' MOV
            InitValue_Config_7000(9 + i * 50) = &HA                 ' ON-ON
            InitValue_Config_7000(10 + i * 50) = 3                  ' N_Serial

            InitValue_Config_7000(11 + i * 50) = 0                 ' Param Test Co
            InitValue_Config_7000(12 + i * 50) = &H5A                  ' 0x0B 1A
            InitValue_Config_7000(13 + i * 50) = &H50                  ' 0x0A 20
            InitValue_Config_7000(14 + i * 50) = 5                  ' 0x0B 1A
            InitValue_Config_7000(15 + i * 50) = 0                  ' 0x0A 20
            InitValue_Config_7000(16 + i * 50) = &H14                  ' 0x0B 1A
            InitValue_Config_7000(17 + i * 50) = &H1E                  ' 0x0A 20
            InitValue_Config_7000(18 + i * 50) = 5
            InitValue_Config_7000(19 + i * 50) = 0
            InitValue_Config_7000(20 + i * 50) = &H15
            InitValue_Config_7000(21 + i * 50) = &H1C
            InitValue_Config_7000(22 + i * 50) = &H27
            InitValue_Config_7000(23 + i * 50) = &H38
            InitValue_Config_7000(24 + i * 50) = &H74
            InitValue_Config_7000(25 + i * 50) = &H102
            InitValue_Config_7000(26 + i * 50) = &H12C
            InitValue_Config_7000(27 + i * 50) = &H8C
            InitValue_Config_7000(28 + i * 50) = &H6E
            InitValue_Config_7000(29 + i * 50) = &H64
            InitValue_Config_7000(30 + i * 50) = &H5A
            InitValue_Config_7000(31 + i * 50) = &H50
            InitValue_Config_7000(32 + i * 50) = &H3C
            InitValue_Config_7000(33 + i * 50) = &H28
            InitValue_Config_7000(34 + i * 50) = &H14
            ' Offsets 33 to 42 of each block receive &H2020, which is the same run as in
            ' InitValue_Config_1400.
            InitValue_Config_7000(35 + i * 50) = &H2020

            InitValue_Config_7000(36 + i * 50) = &H2020
            InitValue_Config_7000(37 + i * 50) = &H2020
            InitValue_Config_7000(38 + i * 50) = &H2020
            InitValue_Config_7000(39 + i * 50) = &H2020
            InitValue_Config_7000(40 + i * 50) = &H2020
            InitValue_Config_7000(41 + i * 50) = &H2020
            InitValue_Config_7000(42 + i * 50) = &H2020
            InitValue_Config_7000(43 + i * 50) = &H2020
            InitValue_Config_7000(44 + i * 50) = &H2020
            InitValue_Config_7000(45 + i * 50) = 0

            InitValue_Config_7000(46 + i * 50) = 0
            InitValue_Config_7000(47 + i * 50) = 0
            InitValue_Config_7000(48 + i * 50) = 0
            InitValue_Config_7000(49 + i * 50) = 0
            InitValue_Config_7000(50 + i * 50) = 0
            ' Offsets 43 to 49 end each block with zeros. Slot 51 + 50 × i is the block's last
            ' word, so the next block begins at 52 + 50 × i.
            InitValue_Config_7000(51 + i * 50) = 0


        Next

        ' Each wrapper receives the filled array, its Addr_Config_ partner, the element count and
        ' a name string. Every count equals the declared upper bound plus one, e.g. (14) gives 15.
        BigConfig_1000 = New APC715NRWConfig(InitValue_Config_1000, Addr_Config_1000, CInt(15), "Config_1000")
        BigConfig_1100 = New APC715NRWConfig(InitValue_Config_1100, Addr_Config_1100, CInt(71), "Config_1100")
        BigConfig_1200 = New APC715NRWConfig(InitValue_Config_1200, Addr_Config_1200, CInt(40), "Config_1200")
        BigConfig_1300 = New APC715NRWConfig(InitValue_Config_1300, Addr_Config_1300, CInt(30), "Config_1300")
        ' 580 is ten 50-word blocks plus the 80-word tail, matching InitValue_Config_1400(579).
        BigConfig_1400 = New APC715NRWConfig(InitValue_Config_1400, Addr_Config_1400, CInt(580), "Config_1400")
        BigConfig_2000 = New APC715NRWConfig(InitValue_Config_2000, Addr_Config_2000, CInt(135), "Config_2000")
        BigConfig_2200 = New APC715NRWConfig(InitValue_Config_2200, Addr_Config_2200, CInt(86), "Config_2200")
        BigConfig_2400 = New APC715NRWConfig(InitValue_Config_2400, Addr_Config_2400, CInt(40), "Config_2400")
        BigConfig_2500 = New APC715NRWConfig(InitValue_Config_2500, Addr_Config_2500, CInt(50), "Config_2500")
        BigConfig_2600 = New APC715NRWConfig(InitValue_Config_2600, Addr_Config_2600, CInt(100), "Config_2600")
        BigConfig_2800 = New APC715NRWConfig(InitValue_Config_2800, Addr_Config_2800, CInt(50), "Config_2800")
        ' 242 is the two-word header plus sixteen 15-word groups, 2 + 16 × 15.
        BigConfig_5000 = New APC715NRWConfig(InitValue_Config_5000, Addr_Config_5000, CInt(242), "Config_5000")
        BigConfig_6000 = New APC715NRWConfig(InitValue_Config_6000, Addr_Config_6000, CInt(34), "Config_6000")
        ' 402 is the two-word header plus eight 50-word blocks. This is the last wrapper built,
        ' after every array has received its final values.
        BigConfig_7000 = New APC715NRWConfig(InitValue_Config_7000, Addr_Config_7000, CInt(402), "Config_7000")

    End Sub
End Module
