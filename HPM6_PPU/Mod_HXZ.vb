''' <summary>
''' Catalogues the HXZ measurement and status items: an enum gives each item a fixed numeric index,
''' three label arrays hold simplified Chinese, traditional Chinese and English names, and IndexArrs
''' lists the indices. The label arrays and the first 25 entries of IndexArrs share one order, so
''' one position names the same item in each. IndexArrs then adds seven unlabelled status indices,
''' and the clock items appear only in the enum.
''' </summary>
Module Mod_HXZ
    ''' <summary>
    ''' Values are sparse and not in ascending order (有功功率 = 272 follows 电源电压 = 299), so items
    ''' cannot be walked by incrementing a value; IndexArrs gives the order.
    ''' </summary>
    Public Enum Enum_Item_Index As Integer
        母排UAB = 200
        母排UBC = 202
        母排UCA = 204
        母排UA = 206
        母排UB = 208
        母排UC = 210
        母排频率 = 215
        发电UAB = 228
        发电UBC = 230
        发电UCA = 232
        发电UA = 234
        发电UB = 236
        发电UC = 238
        发电频率 = 243
        ''' <summary>
        ''' The phase currents and earth current take consecutive values 258 to 261, while the
        ''' voltage items step by two.
        ''' </summary>
        A相电流 = 258
        B相电流 = 259
        C相电流 = 260
        接地电流 = 261
        电源电压 = 299

        有功功率 = 272
        无功功率 = 280

        模拟输入1 = 401
        模拟输入2 = 402

        母排有功功率 = 322
        母排无功功率 = 320

        开关状态 = 302

        系统状态 = 300
        模式状态 = 0

        输入口1_16状态 = 142
        输入口17_24状态 = 143
        输出口1_16状态 = 144
        输出口17_24状态 = 145

        控制器时间年 = 334
        控制器时间月 = 335
        控制器时间日 = 336
        控制器时间星期 = 337
        控制器时间时 = 338
        控制器时间分 = 339
        控制器时间秒 = 340

    End Enum

    ''' <summary>
    ''' Position i labels the item whose index is IndexArrs(i): entry 0 "母排UAB" pairs with 200,
    ''' entry 24 "母排无功功率" with 320.
    ''' </summary>
    Public HXZ_Display_Item_C() As String = { _
    "母排UAB", _
    "母排UBC", _
    "母排UCA", _
    "母排UA", _
    "母排UB", _
    "母排UC", _
    "母排频率", _
    "发电UAB", _
    "发电UBC", _
    "发电UCA", _
    "发电UA", _
    "发电UB", _
    "发电UC", _
    "发电频率", _
    "A相电流", _
    "B相电流", _
    "C相电流", _
    "接地电流", _
    "电源电压", _
    "有功功率", _
    "无功功率", _
    "模拟输入1", _
    "模拟输入2", _
    "母排有功功率", _
    "母排无功功率" _
    }


    ''' <summary>
    ''' Traditional-character labels in the same order as HXZ_Display_Item_C, so one position
    ''' selects the equivalent label in either script.
    ''' </summary>
    Public HXZ_Display_Item_TW() As String = { _
    "母排UAB", _
    "母排UBC", _
    "母排UCA", _
    "母排UA", _
    "母排UB", _
    "母排UC", _
    "母排頻率", _
    "發電UAB", _
    "發電UBC", _
    "發電UCA", _
    "發電UA", _
    "發電UB", _
    "發電UC", _
    "發電頻率", _
    "A相電流", _
    "B相電流", _
    "C相電流", _
    "接地電流", _
    "電源電壓", _
    "有功功率", _
    "無功功率", _
    "模擬輸入1", _
    "模擬輸入2", _
    "母排有功功率", _
    "母排無功功率" _
     }

    ''' <summary>
    ''' Adding or reordering an item needs the same change here, in both Chinese arrays and in
    ''' IndexArrs, to keep positions aligned.
    ''' </summary>
    Public HXZ_Display_Item_E() As String = { _
    "Bus UAB", _
    "Bus UBC", _
    "Bus UCA", _
    "Bus UA", _
    "Bus UB", _
    "Bus UC", _
    "Bus Freq.", _
    "Gen UAB", _
    "Gen UBC", _
    "Gen UCA", _
    "Gen UA", _
    "Gen UB", _
    "Gen UC", _
    "Gen Freq.", _
    "Current A", _
    "Current B", _
    "Current C", _
    "Earth Current", _
    "Power Volt.", _
    "kW", _
    "kvar", _
    "AI1", _
    "AI2", _
    "Bus kW", _
    "Bus kvar" _
 }

    ''' <summary>
    ''' Positions 25 to 31 (302, 300, 0, 142 to 145) have no label, so a label array indexed past 24
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Public IndexArrs() As Integer = { _
                                      200, _
                                      202, _
                                      204, _
                                      206, _
                                      208, _
                                      210, _
                                      215, _
                                      228, _
                                      230, _
                                      232, _
                                      234, _
                                      236, _
                                      238, _
                                      243, _
                                      258, _
                                      259, _
                                      260, _
                                      261, _
                                      299, _
                                      272, _
                                      280, _
                                      401, _
                                      402, _
                                      322, _
                                      320, _
                                      302, _
                                      300, _
                                      0, _
                                      142, _
                                      143, _
                                      144, _
                                      145 _
                                    }

    Public Structure HXZItem_Info
        ''' <summary>
        ''' Byte limits this field to 0–255.
        ''' </summary>
        Dim ListviewItem_ID As Byte
        ''' <summary>
        ''' UInt16 spans 0–65535, covering every enum value above.
        ''' </summary>
        Dim ArrItem_Index As UInt16
        ''' <summary>
        ''' The only signed field, ranging from -128 to 127.
        ''' </summary>
        Dim Series_ID As SByte
    End Structure

End Module
