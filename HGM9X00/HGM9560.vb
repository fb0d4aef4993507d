''' <summary>
''' Model tables for HGM9560. The _C, _TW and _E tables hold the same entries in simplified Chinese,
''' traditional Chinese and English, and each is indexed directly by the code the controller stores.
''' PrintConfig turns the current settings into a printable listing.
''' </summary>
Public Class HGM9560 : Inherits Controller

    ''' <summary>
    ''' Assigning _ConName sets the auto-implemented ConName property, because VB names that
    ''' property's hidden backing field _ConName. The parameterless base constructor still runs
    ''' first.
    ''' </summary>
    Public Sub New(ByVal strName As String)
        ' The name is stored exactly as passed, with no check, so Nothing or an empty string
        ' becomes the ConName value unchanged.
        _ConName = strName
    End Sub
    ''' <summary>
    ''' This is an auto-implemented property marked Overrides. It replaces the base ConName, and its
    ''' getter and setter read and write the hidden _ConName field that the constructor above
    ''' assigns.
    ''' </summary>
    Public Overrides Property ConName() As String

    ''' <summary>
    ''' Nothing assigns _ConName here, so an instance built with this constructor keeps ConName at
    ''' Nothing until something sets the property.
    ''' </summary>
    Public Sub New()
        ' The explicit call runs the base class's parameterless constructor, the same one the
        ' named constructor reaches implicitly.
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Each entry's position must equal the code in its prefix (entry 13 is "13 ..."), because
    ''' PrintConfig indexes this array with the stored code. Reserved entries fill the gaps, so
    ''' deleting or inserting one shifts every later code. The table holds codes 00-55 (56 entries),
    ''' and the _TW and _E tables must keep the same length and order.
    ''' </summary>
    Private _Input_C() As String = {"00 用户自定义", "01 保留", "02 报警静音", "03 报警复位", "04 保留", "05 灯测试", _
    "06 面板按键禁止", "07 保留", "08 保留", "09 自动停机禁止", "10 自动开机禁止", "11 定时开机禁止", _
    "12 保留", "13 母排合闸状态输入", "14 母排带载禁止", "15 市电合闸状态输入", "16 市电带载禁止", "17 自动模式输入", _
    "18 自动模式禁止", "19 保留", "20 保留", "21 报警停机禁止", "22 仪表模式", "23 非并联模式", _
    "24 复位维护时间", "25 保留", "26 保留", "27 保留", "28 远程开机(带载)", "29 远程开机(不带载)", _
    "30 手动开机输入", "31 远程开机(按需)", "32 远程开机(孤岛)", "33 模拟停机按键", "34 模拟手动按键", "35 保留", _
    "36 模拟自动按键", "37 模拟起动按键", "38 模拟母排合分闸按键", "39 模拟市电合分闸按键", "40 10s检测市电", "41 保留", _
    "42 保留", "43 保留", "44 保留", "45 模拟市电正常", "46 模拟市电异常", "47 选择性配置1有效", "48 选择性配置2有效", _
    "49 选择性配置3有效", "50 保留", "51 升速输入", "52 降速输入", "53 升压输入", "54 降压输入", "55 保留"}
    ''' <summary>
    ''' Returns the array itself, not a copy, so writing into the result changes the table for every
    ''' later lookup.
    ''' </summary>
    Public Overrides ReadOnly Property Input_C() As String()
        Get
            ' PrintConfig reaches this getter through Define.ConfigControl.Input_C when that
            ' object is an instance of this class. The stored input-function code is then used
            ' directly as the index.
            Return _Input_C
        End Get
    End Property

    ''' <summary>
    ''' This is the traditional-form counterpart of _Input_C, read when the language code is 2. Its
    ''' entry for code n must sit at index n, entry for entry with the other two tables. Otherwise
    ''' one stored code would name different functions in different languages.
    ''' </summary>
    Private _Input_TW() As String = {"00 用戶自定義", "01 保留", "02 報警靜音", "03 報警複位", "04 保留", "05 燈測試", _
    "06 面板按鍵禁止", "07 保留", "08 保留", "09 自動停機禁止", "10 自動開機禁止", "11 定時開機禁止", _
    "12 保留", "13 母排合閘狀態輸入", "14 母排帶載禁止", "15 市電合閘狀態輸入", "16 市電帶載禁止", "17 自動模式輸入", _
    "18 自動模式禁止", "19 保留", "20 保留", "21 報警停機禁止", "22 儀錶模式", "23 非並聯模式", _
    "24 複位維護時間", "25 保留", "26 保留", "27 保留", "28 遠程開機(帶載)", "29 遠程開機(不帶載)", _
    "30 手動開機輸入", "31 遠程開機(按需)", "32 遠程開機(孤島)", "33 模擬停機按鍵", "34 模擬手動按鍵", "35 保留", _
    "36 模擬自動按鍵", "37 模擬起動按鍵", "38 模擬母排合分閘按鍵", "39 模擬市電合分閘按鍵", "40 10s檢測市電", "41 保留", _
    "42 保留", "43 保留", "44 保留", "45 模擬市電正常", "46 模擬市电异常", "47 選擇性配置1有效", "48 選擇性配置2有效", _
    "49 選擇性配置3有效", "50 保留", "51 升速輸入", "52 降速輸入", "53 升壓輸入", "54 降壓輸入", "55 保留"}
    ''' <summary>
    ''' Like Input_C, this returns the live array, so a caller that writes into it changes every
    ''' later lookup in this language.
    ''' </summary>
    Public Overrides ReadOnly Property Input_TW() As String()
        Get
            ' PrintConfig reads this table for every digital input when the language code is 2.
            Return _Input_TW
        End Get
    End Property

    ''' <summary>
    ''' This is the English table, read for every language code other than 0 and 2. It has 56
    ''' entries in the same code order, so a code of 56 or more has no entry here either.
    ''' </summary>
    Private _Input_E() As String = {"00 User Configured", "01 Reserved", "02 Alarm Mute", "03 Alarm Reset", "04 Reserved", "05 Lamp Test", _
   "06 Panel Lock", "07 Reserved", "08 Reserved", "09 Auto Stop Inhibit", "10 Auto Start Inhibit", "11 Scheduled Run Inhibit", _
   "12 Reserved", "13 Bus Closed Auxiliary", "14 Bus Load Inhibit", "15 Mains Closed Auxiliary", "16 Mains Load Inhibit", "17 Auto Mode Lock", _
   "18 Auto Mode Inhibit", "19 Reserved", "20 Reserved", "21 Alarm Stop Inhibit", "22 Aux Instrument Mode", "23 Non-parallel Mode", _
   "24 Reset Maintenance Alarm", "25 Reserved", "26 Reserved", "27 Reserved", "28 Remote Start On Load", "29 Remote Start Off Load", _
   "30 Manual Start Auxiliary", "31 Remote Start Demand", "32 Remote Start in Island Mode", "33 Simulate Stop Button", "34 Simulate Manual Button", "35 Reserved", _
   "36 Simulate Auto Button", "37 Simulate Start Button", "38 Simulate Bus Load Button", "39 Simulate Mains Load Button", "40 10s Check Mains", "41 Reserved", _
   "42 Reserved", "43 Reserved", "44 Reserved", "45 Auxiliary Mains OK", "46 Auxiliary Mains Fail", "47 Configuration 1", "48 Configuration 2", _
   "49 Configuration 3", "50 Reserved", "51 Speed Raise", "52 Speed Drop", "53 Voltage Raise", "54 Voltage Drop", "55 Reserved"}
    ''' <summary>
    ''' This is the English lookup that PrintConfig uses for input functions whenever the language
    ''' code is neither 0 nor 2.
    ''' </summary>
    Public Overrides ReadOnly Property Input_E() As String()
        Get
            Return _Input_E
        End Get
    End Property

    ''' <summary>
    ''' Same rule for output functions: 240 entries, and code 000-239 equals the index. A stored
    ''' code of 240 or more has no entry, and the lookup in PrintConfig then throws.
    ''' </summary>
    Private _Output_C() As String = {"000 未使用", "001 保留", "002 保留", "003 保留", "004 保留", "005 保留", _
    "006 保留", "007 自定义组合输出1", "008 自定义组合输出2", "009 自定义组合输出3", "010 自定义组合输出4", "011 自定义组合输出5", _
    "012 自定义组合输出6", "013 保留", "014 保留", "015 保留", "016 保留", "017 保留", _
    "018 音响报警", "019 保留", "020 保留", "021 保留", "022 保留", "023 保留", _
    "024 保留", "025 保留", "026 遥控输出", "027 保留", "028 保留", "029 母排合闸输出", _
    "030 母排分闸输出", "031 市电合闸输出", "032 市电分闸输出", "033 保留", "034 保留", "035 保留", _
    "036 保留", "037 保留", "038 保留", "039 保留", "040 保留", "041 保留", _
    "042 保留", "043 保留", "044 母排正常输出", "045 保留", "046 市电正常输出", "047 正在同步", _
    "048 公共报警", "049 公共跳闸停机报警", "050 公共停机报警", "051 公共跳闸不停机报警", "052 公共警告报警", "053 保留", _
    "054 电池电压过高", "055 电池电压过低", "056 保留", "057 保留", "058 保留", "059 保留", _
    "060 保留", "061 保留", "062 保留", "063 保留", "064 保留", "065 保留", _
    "066 保留", "067 保留", "068 保留", "069 输入口1有效", "070 输入口2有效", "071 输入口3有效", _
    "072 输入口4有效", "073 输入口5有效", "074 输入口6有效", "075 输入口7有效", "076 输入口8有效", "077 保留", _
    "078 保留", "079 保留", "080 保留", "081 保留", "082 保留", "083 保留", _
    "084 保留", "085 保留", "086 保留", "087 保留", "088 保留", "089 保留", _
    "090 保留", "091 保留", "092 保留", "093 保留", "094 保留", "095 保留", _
    "096 保留", "097 保留", "098 保留", "099 保留", "100 保留", "101 保留", _
    "102 保留", "103 保留", "104 保留", "105 保留", "106 保留", "107 保留", _
    "108 保留", "109 保留", "110 保留", "111 保留", "112 保留", "113 保留", _
    "114 保留", "115 保留", "116 保留", "117 保留", "118 保留", "119 保留", _
    "120 保留", "121 保留", "122 保留", "123 保留", "124 保留", "125 无市电", _
    "126 市电过频", "127 市电过压", "128 市电欠频", "129 市电欠压", "130 市电相序错误", "131 市电缺相", _
    "132 保留", "133 保留", "134 保留", "135 保留", "136 保留", "137 保留", _
    "138 保留", "139 保留", "140 保留", "141 保留", "142 保留", "143 保留", _
    "144 保留", "145 保留", "146 保留", "147 保留", "148 保留", "149 保留", _
    "150 保留", "151 保留", "152 保留", "153 保留", "154 保留", "155 保留", _
    "156 保留", "157 保留", "158 保留", "159 保留", "160 保留", "161 保留", _
    "162 保留", "163 保留", "164 保留", "165 保留", "166 保留", "167 保留", _
    "168 保留", "169 保留", "170 保留", "171 保留", "172 保留", "173 保留", _
    "174 保留", "175 保留", "176 保留", "177 保留", "178 保留", "179 保留", _
    "180 保留", "181 保留", "182 保留", "183 保留", "184 保留", "185 保留", _
    "186 保留", "187 保留", "188 保留", "189 保留", "190 保留", "191 保留", _
    "192 保留", "193 保留", "194 保留", "195 保留", "196 保留", "197 保留", _
    "198 保留", "199 保留", "200 保留", "201 保留", "202 保留", "203 保留", _
    "204 保留", "205 保留", "206 保留", "207 保留", "208 保留", "209 保留", _
    "210 保留", "211 保留", "212 保留", "213 保留", "214 保留", "215 保留", _
    "216 保留", "217 保留", "218 保留", "219 保留", "220 保留", "221 保留", _
    "222 保留", "223 保留", "224 保留", "225 保留", "226 保留", "227 保留", _
    "228 保留", "229 保留", "230 系统在停机模式", "231 系统在手动模式", "232 保留", "233 系统在自动模式", _
    "234 母排带载指示", "235 市电带载指示", "236 保留", "237 保留", "238 保留", "239 保留"}
    ''' <summary>
    ''' PrintConfig reaches this through Define.ConfigControl.Output_C for the odd index of each
    ''' relay pair. For example, if ConfigControl is an instance of this class and an odd index
    ''' stores 48, the line ends in "048 公共报警".
    ''' </summary>
    Public Overrides ReadOnly Property Output_C() As String()
        Get
            Return _Output_C
        End Get
    End Property

    ''' <summary>
    ''' This traditional-form output table must stay aligned with _Output_C: 240 entries, where
    ''' index n holds code n.
    ''' </summary>
    Private _Output_TW() As String = {"000 未使用", "001 保留", "002 保留", "003 保留", "004 保留", "005 保留", _
    "006 保留", "007 自定義組合輸出1", "008 自定義組合輸出2", "009 自定義組合輸出3", "010 自定義組合輸出4", "011 自定義組合輸出5", _
    "012 自定義組合輸出6", "013 保留", "014 保留", "015 保留", "016 保留", "017 保留", _
    "018 音響報警", "019 保留", "020 保留", "021 保留", "022 保留", "023 保留", _
    "024 保留", "025 保留", "026 遙控輸出", "027 保留", "028 保留", "029 母排合閘輸出", _
    "030 母排分閘輸出", "031 市電合閘輸出", "032 市電分閘輸出", "033 保留", "034 保留", "035 保留", _
    "036 保留", "037 保留", "038 保留", "039 保留", "040 保留", "041 保留", _
    "042 保留", "043 保留", "044 母排正常輸出", "045 保留", "046 市電正常輸出", "047 正在同步", _
    "048 公共報警", "049 公共跳閘停機報警", "050 公共停機報警", "051 公共跳閘不停機報警", "052 公共警告報警", "053 保留", _
    "054 電池電壓過高", "055 電池電壓過低", "056 保留", "057 保留", "058 保留", "059 保留", _
    "060 保留", "061 保留", "062 保留", "063 保留", "064 保留", "065 保留", _
    "066 保留", "067 保留", "068 保留", "069 輸入口1有效", "070 輸入口2有效", "071 輸入口3有效", _
    "072 輸入口4有效", "073 輸入口5有效", "074 輸入口6有效", "075 輸入口7有效", "076 輸入口8有效", "077 保留", _
    "078 保留", "079 保留", "080 保留", "081 保留", "082 保留", "083 保留", _
    "084 保留", "085 保留", "086 保留", "087 保留", "088 保留", "089 保留", _
    "090 保留", "091 保留", "092 保留", "093 保留", "094 保留", "095 保留", _
    "096 保留", "097 保留", "098 保留", "099 保留", "100 保留", "101 保留", _
    "102 保留", "103 保留", "104 保留", "105 保留", "106 保留", "107 保留", _
    "108 保留", "109 保留", "110 保留", "111 保留", "112 保留", "113 保留", _
    "114 保留", "115 保留", "116 保留", "117 保留", "118 保留", "119 保留", _
    "120 保留", "121 保留", "122 保留", "123 保留", "124 保留", "125 無市電", _
    "126 市電過頻", "127 市電過壓", "128 市電欠頻", "129 市電欠壓", "130 市電相序錯誤", "131 市電缺相", _
    "132 保留", "133 保留", "134 保留", "135 保留", "136 保留", "137 保留", _
    "138 保留", "139 保留", "140 保留", "141 保留", "142 保留", "143 保留", _
    "144 保留", "145 保留", "146 保留", "147 保留", "148 保留", "149 保留", _
    "150 保留", "151 保留", "152 保留", "153 保留", "154 保留", "155 保留", _
    "156 保留", "157 保留", "158 保留", "159 保留", "160 保留", "161 保留", _
    "162 保留", "163 保留", "164 保留", "165 保留", "166 保留", "167 保留", _
    "168 保留", "169 保留", "170 保留", "171 保留", "172 保留", "173 保留", _
    "174 保留", "175 保留", "176 保留", "177 保留", "178 保留", "179 保留", _
    "180 保留", "181 保留", "182 保留", "183 保留", "184 保留", "185 保留", _
    "186 保留", "187 保留", "188 保留", "189 保留", "190 保留", "191 保留", _
    "192 保留", "193 保留", "194 保留", "195 保留", "196 保留", "197 保留", _
    "198 保留", "199 保留", "200 保留", "201 保留", "202 保留", "203 保留", _
    "204 保留", "205 保留", "206 保留", "207 保留", "208 保留", "209 保留", _
    "210 保留", "211 保留", "212 保留", "213 保留", "214 保留", "215 保留", _
    "216 保留", "217 保留", "218 保留", "219 保留", "220 保留", "221 保留", _
    "222 保留", "223 保留", "224 保留", "225 保留", "226 保留", "227 保留", _
    "228 保留", "229 保留", "230 系統在停機模式", "231 系統在手動模式", "232 保留", "233 系統在自動模式", _
    "234 母排帶載指示", "235 市電帶載指示", "236 保留", "237 保留", "238 保留", "239 保留"}
    ''' <summary>
    ''' This returns the live array, not a copy, so writes through it affect later relay lookups in
    ''' language code 2.
    ''' </summary>
    Public Overrides ReadOnly Property Output_TW() As String()
        Get
            Return _Output_TW
        End Get
    End Property

    ''' <summary>
    ''' This is the English output table, read for any language code other than 0 and 2. For
    ''' example, if an instance of this class is loaded, a stored 233 prints "233 Auto Mode".
    ''' </summary>
    Private _Output_E() As String = {"000 Not Used", "001 Reserved", "002 Reserved", "003 Reserved", "004 Reserved", "005 Reserved", _
   "006 Reserved", "007 Custom Combined 1", "008 Custom Combined 2", "009 Custom Combined 3", "010 Custom Combined 4", "011 Custom Combined 5", _
   "012 Custom Combined 6", "013 Reserved", "014 Reserved", "015 Reserved", "016 Reserved", "017 Reserved", _
   "018 Audible Alarm", "019 Reserved", "020 Reserved", "021 Reserved", "022 Reserved", "023 Reserved", _
   "024 Reserved", "025 Reserved", "026 Remote Control Output", "027 Reserved", "028 Reserved", "029 Close Bus Output", _
   "030 Open Bus Output", "031 Close Mains Output", "032 Open Mains Output", "033 Reserved", "034 Reserved", "035 Reserved", _
   "036 Reserved", "037 Reserved", "038 Reserved", "039 Reserved", "040 Reserved", "041 Reserved", _
   "042 Reserved", "043 Reserved", "044 Bus OK", "045 Reserved", "046 Mains Ok", "047 Synchronizing output", _
   "048 Common Alarm", "049 Common Trip and Stop", "050 Common Shutdown", "051 Common Trip", "052 Common Warning", "053 Reserved", _
   "054 Battery Over Voltage", "055 Battery Under Voltage", "056 Reserved", "057 Reserved", "058 Reserved", "059 Reserved", _
   "060 Reserved", "061 Reserved", "062 Reserved", "063 Reserved", "064 Reserved", "065 Reserved", _
   "066 Reserved", "067 Reserved", "068 Reserved", "069 Digital Input 1 Active", "070 Digital Input 2 Active", "071 Digital Input 3 Active", _
   "072 Digital Input 4 Active", "073 Digital Input 5 Active", "074 Digital Input 6 Active", "075 Digital Input 7 Active", "076 Digital Input 8 Active", "077 Reserved", _
   "078 Reserved", "079 Reserved", "080 Reserved", "081 Reserved", "082 Reserved", "083 Reserved", _
   "084 Reserved", "085 Reserved", "086 Reserved", "087 Reserved", "088 Reserved", "089 Reserved", _
   "090 Reserved", "091 Reserved", "092 Reserved", "093 Reserved", "094 Reserved", "095 Reserved", _
   "096 Reserved", "097 Reserved", "098 Reserved", "099 Reserved", "100 Reserved", "101 Reserved", _
   "102 Reserved", "103 Reserved", "104 Reserved", "105 Reserved", "106 Reserved", "107 Reserved", _
   "108 Reserved", "109 Reserved", "110 Reserved", "111 Reserved", "112 Reserved", "113 Reserved", _
   "114 Reserved", "115 Reserved", "116 Reserved", "117 Reserved", "118 Reserved", "119 Reserved", _
   "120 Reserved", "121 Reserved", "122 Reserved", "123 Reserved", "124 Reserved", "125 Mains Inactive", _
   "126 Mains Over Freq", "127 Mains Over Volt", "128 Mains Under Freq", "129 Mains Under Volt", "130 Phase Sequence Wrong", "131 Mains Loss of Phase", _
   "132 Reserved", "133 Reserved", "134 Reserved", "135 Reserved", "136 Reserved", "137 Reserved", _
   "138 Reserved", "139 Reserved", "140 Reserved", "141 Reserved", "142 Reserved", "143 Reserved", _
   "144 Reserved", "145 Reserved", "146 Reserved", "147 Reserved", "148 Reserved", "149 Reserved", _
   "150 Reserved", "151 Reserved", "152 Reserved", "153 Reserved", "154 Reserved", "155 Reserved", _
   "156 Reserved", "157 Reserved", "158 Reserved", "159 Reserved", "160 Reserved", "161 Reserved", _
   "162 Reserved", "163 Reserved", "164 Reserved", "165 Reserved", "166 Reserved", "167 Reserved", _
   "168 Reserved", "169 Reserved", "170 Reserved", "171 Reserved", "172 Reserved", "173 Reserved", _
   "174 Reserved", "175 Reserved", "176 Reserved", "177 Reserved", "178 Reserved", "179 Reserved", _
   "180 Reserved", "181 Reserved", "182 Reserved", "183 Reserved", "184 Reserved", "185 Reserved", _
   "186 Reserved", "187 Reserved", "188 Reserved", "189 Reserved", "190 Reserved", "191 Reserved", _
   "192 Reserved", "193 Reserved", "194 Reserved", "195 Reserved", "196 Reserved", "197 Reserved", _
   "198 Reserved", "199 Reserved", "200 Reserved", "201 Reserved", "202 Reserved", "203 Reserved", _
   "204 Reserved", "205 Reserved", "206 Reserved", "207 Reserved", "208 Reserved", "209 Reserved", _
   "210 Reserved", "211 Reserved", "212 Reserved", "213 Reserved", "214 Reserved", "215 Reserved", _
   "216 Reserved", "217 Reserved", "218 Reserved", "219 Reserved", "220 Reserved", "221 Reserved", _
   "222 Reserved", "223 Reserved", "224 Reserved", "225 Reserved", "226 Reserved", "227 Reserved", _
   "228 Reserved", "229 Reserved", "230 Stop Mode", "231 Manual Mode", "232 Reserved", "233 Auto Mode", _
   "234 Bus Load", "235 Mains Load", "236 Reserved", "237 Reserved", "238 Reserved", "239 Reserved"}
    ''' <summary>
    ''' This is the English output lookup behind the relay listing.
    ''' </summary>
    Public Overrides ReadOnly Property Output_E() As String()
        Get
            Return _Output_E
        End Get
    End Property

    ''' <summary>
    ''' Eight breaker states. The index is the state code, so all three language tables must keep
    ''' this order.
    ''' </summary>
    Private _ATSState_C() As String = {"等待合闸", "合闸延时", "等待合闸输入", "已合闸", "等待分闸", "分闸延时", "等待分闸输入", "已分闸"}
    ''' <summary>
    ''' A state code indexes this array directly. Code 3 gives "已合闸", and a code of 8 or more has no
    ''' entry.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_C() As String()
        Get
            Return _ATSState_C
        End Get
    End Property

    ''' <summary>
    ''' These are the same eight states in traditional form, in the same order as _ATSState_C.
    ''' </summary>
    Private _ATSState_TW() As String = {"等待合閘", "合閘延時", "等待合閘輸入", "已合閘", "等待分閘", "分閘延時", "等待分閘輸入", "已分閘"}
    Public Overrides ReadOnly Property ATSState_TW() As String()
        Get
            Return _ATSState_TW
        End Get
    End Property

    ''' <summary>
    ''' These are the English states. Index 3 is "Closed" and index 7 is "Opened", matching
    ''' positions 3 and 7 in the Chinese tables.
    ''' </summary>
    Private _ATSState_E() As String = {"Wait Close", "Close Delay", "Wait Close Input", "Closed", "Wait Opening", "Opening Delay", "Wait Opening Input", "Opened"}
    Public Overrides ReadOnly Property ATSState_E() As String()
        Get
            Return _ATSState_E
        End Get
    End Property

    ''' <summary>
    ''' Sensor curve codes 00-15 index this table. The temperature table uses the same codes and
    ''' adds PT100 at 10.
    ''' </summary>
    Private _Pressure_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 VDO 10Bar", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON 10Bar", "07 SGX", "08 SGD", "09 SGH", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' This returns the live pressure-curve array. A curve code of 16 or more has no entry.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_C() As String()
        Get
            Return _Pressure_C
        End Get
    End Property
    ''' <summary>
    ''' This is the traditional form of the pressure-curve table. Its 16 entries follow the same
    ''' code order.
    ''' </summary>
    Private _Pressure_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 VDO 10Bar", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON 10Bar", "07 SGX", "08 SGD", "09 SGH", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Overrides ReadOnly Property Pressure_TW() As String()
        Get
            Return _Pressure_TW
        End Get
    End Property

    ''' <summary>
    ''' This is the English pressure-curve table. Codes 10 to 15 are all reserved here, unlike the
    ''' temperature table.
    ''' </summary>
    Private _Pressure_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 VDO 10Bar", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON 10Bar", "07 SGX", "08 SGD", "09 SGH", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
    Public Overrides ReadOnly Property Pressure_E() As String()
        Get
            Return _Pressure_E
        End Get
    End Property

    ''' <summary>
    ''' Unlike the pressure table, codes 03 and 06 carry no range suffix and code 10 is PT100. Every
    ''' other position holds the same entry as the pressure table.
    ''' </summary>
    Private _Temperature_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 VDO", "04 CURTIS", "05 VOLVO-EC", _
 "06 DATCON", "07 SGX", "08 SGD", "09 SGH", "10 PT100", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Overrides ReadOnly Property Temperature_C() As String()
        Get
            Return _Temperature_C
        End Get
    End Property
    ''' <summary>
    ''' This is the traditional form of the temperature-curve table, with 16 entries in the same
    ''' code order.
    ''' </summary>
    Private _Temperature_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 VDO", "04 CURTIS", "05 VOLVO-EC", _
 "06 DATCON", "07 SGX", "08 SGD", "09 SGH", "10 PT100", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Overrides ReadOnly Property Temperature_TW() As String()
        Get
            Return _Temperature_TW
        End Get
    End Property

    ''' <summary>
    ''' This is the English temperature-curve table, where code 10 is PT100 and codes 11 to 15 are
    ''' reserved.
    ''' </summary>
    Private _Temperature_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 VDO", "04 CURTIS", "05 VOLVO-EC", _
"06 DATCON", "07 SGX", "08 SGD", "09 SGH", "10 PT100", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
    Public Overrides ReadOnly Property Temperature_E() As String()
        Get
            Return _Temperature_E
        End Get
    End Property

    '打印设置功能
    Private Shared PrintPreviewDialog1 As New PrintPreviewDialog()
    ''' <summary>
    ''' These fields are Shared. One preview dialog, font, reader and page counter serve every
    ''' instance, so only one listing can be previewed at a time.
    ''' </summary>
    Private Shared printFont As Font
    ''' <summary>
    ''' pd_BeginPrint assigns this at the start of each pass, and pd_PrintPage reads from it. It
    ''' holds Nothing until the first pass begins. If the dialog never starts a pass, the Close
    ''' after ShowDialog throws into the Catch, which closes only when the reader is not Nothing.
    ''' </summary>
    Private Shared streamToPrint As System.IO.StreamReader
    ''' <summary>
    ''' PageNum counts pages within one print pass. pd_BeginPrint resets it because the preview and
    ''' the real print each run a full pass.
    ''' </summary>
    Private Shared PageNum As Integer

    '打印板卡设置信息
    Public Shared Sub PrintConfig()
        ' Writes every setting line to a temporary text file, then opens a preview that reads the
        ' file back page by page. Language code Define.InitValue(1) picks the text: 0 selects the
        ' _C text, 2 the _TW text, and any other value the English text. The same three-way test
        ' repeats at every language-dependent line.
        Dim tmpName As UShort
        ' This one counter is used twice: first for the three alternative configurations (0 to 2),
        ' then as the slot index when the listing is written to the file.
        Dim i As Integer
        ' This stays 0 until FreeFile returns a number. The Catch treats 0 as meaning no file
        ' number was obtained.
        Dim tmpFileNum As Integer
        Dim tmpList As String = ""
        ' Slots 0 to 500, so at most 501 lines. Slots never assigned stay Nothing and are skipped
        ' when writing, while "" slots are written as blank lines. Growing the listing past slot
        ' 500 throws and ends in the print-error message.
        Dim tmpListValue(500) As String
        ' Slot 0 takes the first heading directly, and every later line first advances this
        ' counter. After the last line it holds the highest slot used.
        Dim tmpInt As Integer = 0
        ' This holds the line built by each loop's Select Case. A case that ends in Continue For
        ' leaves the previous text in place, but that text is not stored again.
        Dim tmpString As String = ""

        ' Any exception here drops the whole listing, including a stored code outside the table it
        ' indexes. The message is shown and no preview opens.
        Try
            ' FreeFile returns the next file number not in use by the VB file functions. That
            ' number ties FileOpen, each Print and FileClose together.
            tmpFileNum = FreeFile()
            ' This fixed file name under the startup folder is overwritten on every call and must
            ' match the name opened in pd_BeginPrint. If the folder is not writable, FileOpen
            ' throws.
            FileOpen(tmpFileNum, Application.StartupPath + "\PrintConfigHGM7XXXTemp.hgm", OpenMode.Output)

            ' The flag is cleared before any setting is read, and this method never sets it back
            ' to True.
            Define.ReadWriteFlag = False    '将数据写入到文件中，不再等待客户修改数据，防止在打印过程中修改数据

            NorleNix.Common.fr.Enabled = False       '设置定时器，防止刚刷新完毕就开始读取
            NorleNix.Common.fr.Enabled = True

            ' Headings and blank lines take slots just as settings do. tmpInt always points at the
            ' last slot filled, so every new line is preceded by tmpInt + 1.
            tmpInt = 0
            ' Every language test converts Define.InitValue(1) with CDbl. If the stored value
            ' cannot become a Double, the conversion throws and the whole listing ends in the
            ' print-error message.
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------市电设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------市電設置------------"
            Else
                tmpListValue(tmpInt) = "------------Mains------------"
            End If

            ' Each heading is followed by a blank slot. "" is written as an empty line, unlike the
            ' Nothing slots that are skipped.
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            ' Indices 0-25 split as follows: 0 is a type looked up in MainsType, 5/8/12/16/20 are
            ' on/off flags, 24 and 25 are skipped, and the rest print as raw unsigned numbers.
            For tmpName = 0 To 25
                ' The cases split indices 0 to 25 as the comment above describes. Any index not
                ' named reaches Case Else and prints its raw number.
                Select Case tmpName
                    Case 0
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' The stored type code indexes ParaSet.MainsType_C directly. A code
                            ' past the end of that array throws, so the listing is dropped.
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.MainsType_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.MainsType_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.MainsType_E(Define.IndataConfig(tmpName))
                        End If
                    Case 5, 8, 12, 16, 20
                        ' EnableLanguage reads the language code again itself. The flag text
                        ' therefore always follows the same language as the heading, and only a
                        ' stored 1 reads as enabled.
                        tmpString = Define.GetName(tmpName) + " =" + EnableLanguage(Define.IndataConfig(tmpName))
                    Case 24, 25
                        ' Continue For skips the increment below, so a skipped index leaves no
                        ' blank line.
                        Continue For
                    Case Else
                        ' CUInt and CStr print the stored number with no scaling. Where a unit
                        ' applies, the code adds it to the name instead, as with "(0.1s)"
                        ' elsewhere.
                        tmpString = Define.GetName(tmpName) + " =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                End Select
                ' The slot counter advances only for indices that reach this point, so the listing
                ' has no gaps where indices were skipped.
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = tmpString
            Next

            tmpInt = tmpInt + 1
            ' The raw value is in tenths of a second: 50 prints as 50 and means 5.0 s.
            tmpListValue(tmpInt) = Define.GetName(1015) + "(0.1s) =" + CStr(CUInt(Define.IndataConfig(1015)))

            ' Indices 900-918: 900 is an alarm action, and from 901 the rest form six groups of
            ' flag, threshold and delay (e.g. 904 flag, 905 threshold, 906 delay). Units differ:
            ' 902 is in 0.01 Hz (5000 = 50.00 Hz), 905 in 0.1 units, the thresholds 908, 911, 914
            ' and 917 in percent, and every delay in 0.1 s.
            For tmpName = 900 To 918
                ' Tracing one group: 910 is a flag and prints through EnableLanguage. 911 falls to
                ' Case Else and gets "(%)". 912 is a delay and gets "(0.1s)". The next group
                ' starts at 913.
                Select Case tmpName
                    Case 900
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' 900 uses the alarm-action table, and the stored code is its index.
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.AlarmAction_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.AlarmAction_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.AlarmAction_E(Define.IndataConfig(tmpName))
                        End If
                    Case 901, 904, 907, 910, 913, 916
                        tmpString = Define.GetName(tmpName) + " =" + EnableLanguage(Define.IndataConfig(tmpName))
                    Case 902
                        ' The unit is placed straight after the name and before " =". So a raw
                        ' 4950 prints as "…(0.01Hz) =4950", meaning 49.50 Hz.
                        tmpString = Define.GetName(tmpName) + "(0.01Hz) =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                    Case 903, 906, 909, 912, 915, 918
                        tmpString = Define.GetName(tmpName) + "(0.1s) =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                    Case 905
                        ' A raw 15 under "(0.1)" means 1.5 in the setting's own unit. The listing
                        ' prints 15.
                        tmpString = Define.GetName(tmpName) + "(0.1) =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                    Case Else
                        ' Only 908, 911, 914 and 917 reach this branch. Each prints its raw number
                        ' with "(%)" added to the name.
                        tmpString = Define.GetName(tmpName) + "(%) =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = tmpString
            Next

            ' A blank slot separates the mains group from the Timers heading.
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------定时器------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------定時器------------"
            Else
                tmpListValue(tmpInt) = "------------Timers------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' 26 and 27 print raw with no unit and no space before "=". This is the "name=value"
            ' form used from here on, unlike the " =" in the loops above.
            tmpListValue(tmpInt) = Define.GetName(26) + "=" + CStr(CUInt(Define.IndataConfig(26)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(27) + "=" + CStr(CUInt(Define.IndataConfig(27)))

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            ' The battery heading follows the same three-way language choice as every other
            ' heading.
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------电池电压------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------電池電壓------------"
            Else
                tmpListValue(tmpInt) = "------------Battery Voltage------------"
            End If
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' "(V)" is removed from the name and "(0.1V)" appended, so a raw 245 reads as 24.5 V.
            tmpListValue(tmpInt) = Replace(Define.GetName(59), "(V)", "") + "(0.1V)=" + CStr(CUInt(Define.IndataConfig(59)))
            tmpInt = tmpInt + 1
            ' Lines are printed in the order 59, 64-67, 60-63, not in index order.
            tmpListValue(tmpInt) = Define.GetName(64) + "=" + EnableLanguage(Define.IndataConfig(64))
            tmpInt = tmpInt + 1
            ' 65 to 67 follow the 64 flag as three raw values. In the same way, 61 to 63 follow
            ' the 60 flag.
            tmpListValue(tmpInt) = Define.GetName(65) + "=" + CStr(CUInt(Define.IndataConfig(65)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(66) + "=" + CStr(CUInt(Define.IndataConfig(66)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(67) + "=" + CStr(CUInt(Define.IndataConfig(67)))
            tmpInt = tmpInt + 1
            ' The 60 block is printed after the 64 block, so its flag appears second in the
            ' listing even though its index is lower.
            tmpListValue(tmpInt) = Define.GetName(60) + "=" + EnableLanguage(Define.IndataConfig(60))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(61) + "=" + CStr(CUInt(Define.IndataConfig(61)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(62) + "=" + CStr(CUInt(Define.IndataConfig(62)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(63) + "=" + CStr(CUInt(Define.IndataConfig(63)))

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------母排设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------母排設置------------"
            Else
                tmpListValue(tmpInt) = "------------Bus------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            ' Of 77-115 only 77, 79, 81, 83, 84 and 85 are printed, in that order. Every other
            ' index is skipped without a line.
            For tmpName = 77 To 115
                Select Case tmpName
                    Case 77
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' Index 77 uses the MainsType table, the same one used for index 0 in
                            ' the mains section. The stored code must fall within that table.
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.MainsType_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.MainsType_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + " =" + ParaSet.MainsType_E(Define.IndataConfig(tmpName))
                        End If
                    Case 83
                        ' 83 is an on/off flag, and only a stored 1 prints as enabled.
                        tmpString = Define.GetName(tmpName) + " =" + EnableLanguage(Define.IndataConfig(tmpName))
                    ' In both Chinese forms the name's 发电/發電 is replaced by 母排 so the line reads
                    ' as a bus setting. The English name is printed unchanged and without the
                    ' space before "=".
                    Case 79, 81, 84, 85
                        If CDbl(Define.InitValue(1)) = 0 Then
                            tmpString = Replace(Define.GetName(tmpName), "发电", "母排") + " =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Replace(Define.GetName(tmpName), "發電", "母排") + " =" + CStr(CUInt(Define.IndataConfig(tmpName)))
                        Else
                            ' The English branch appends "=" directly to the unchanged name, so
                            ' these four lines lack the space the Chinese lines have.
                            tmpString = Define.GetName(tmpName) + "=" + CStr(CUInt(Define.IndataConfig(tmpName)))
                        End If
                    Case Else
                        Continue For
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = tmpString
            Next
            tmpInt = tmpInt + 1
            ' 1061 is printed as an on/off flag right after the bus loop, before the other 10xx
            ' values.
            tmpListValue(tmpInt) = Define.GetName(1061) + "=" + EnableLanguage(Define.IndataConfig(1061))
            tmpInt = tmpInt + 1
            ' Only the simplified form 市电 is removed. Traditional and English names pass through
            ' unchanged.
            tmpListValue(tmpInt) = Replace(Define.GetName(1021), "市电", "") + "=" + CStr(CUInt(Define.IndataConfig(1021)))
            tmpInt = tmpInt + 1
            ' 1019 and 1020 print their raw values with no unit added.
            tmpListValue(tmpInt) = Define.GetName(1019) + "=" + CStr(CUInt(Define.IndataConfig(1019)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(1020) + "=" + CStr(CUInt(Define.IndataConfig(1020)))
            ' The 0.1%/s unit is added here, so raw 25 means 2.5 %/s. In Chinese the name's
            ' 发电机组/發電機組 becomes 母排.
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Replace(Define.GetName(1001), "发电机组", "母排") + "(0.1%/s)=" + CStr(CUInt(Define.IndataConfig(1001)))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Replace(Define.GetName(1001), "發電機組", "母排") + "(0.1%/s)=" + CStr(CUInt(Define.IndataConfig(1001)))
            Else
                tmpInt = tmpInt + 1
                ' In English the name of 1001 is printed unchanged, followed by the "(0.1%/s)"
                ' label.
                tmpListValue(tmpInt) = Define.GetName(1001) + "(0.1%/s)=" + CStr(CUInt(Define.IndataConfig(1001)))
            End If

            tmpInt = tmpInt + 1
            ' Raw 15 means 1.5 %.
            tmpListValue(tmpInt) = Define.GetName(1026) + "(0.1%)=" + CStr(CUInt(Define.IndataConfig(1026)))
            tmpInt = tmpInt + 1
            ' 1027 and 1013 print raw, with no unit added to the name.
            tmpListValue(tmpInt) = Define.GetName(1027) + "=" + CStr(CUInt(Define.IndataConfig(1027)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(1013) + "=" + CStr(CUInt(Define.IndataConfig(1013)))
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                ' 1014 uses the Action table, which also serves 1003, 269 and offset +3 of each
                ' digital input.
                tmpListValue(tmpInt) = Define.GetName(1014) + "=" + ParaSet.Action_C(Define.IndataConfig(1014))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = Define.GetName(1014) + "=" + ParaSet.Action_TW(Define.IndataConfig(1014))
            Else
                tmpListValue(tmpInt) = Define.GetName(1014) + "=" + ParaSet.Action_E(Define.IndataConfig(1014))
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                ' The switch section lists only two settings, 136 and 137.
                tmpListValue(tmpInt) = "------------开关设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------開關設置------------"
            Else
                tmpListValue(tmpInt) = "------------Switch------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' The name carries "(s)" but the printed value is in tenths, so the label is
            ' rewritten: raw 50 means 5.0 s.
            tmpListValue(tmpInt) = Replace(Define.GetName(136), "(s)", "(0.1s)") + "=" + CStr(CUInt(Define.IndataConfig(136)))
            tmpInt = tmpInt + 1
            ' The same rewrite applies to 137. If the name does not contain "(s)", Replace leaves
            ' it unchanged and the line shows no unit at all.
            tmpListValue(tmpInt) = Replace(Define.GetName(137), "(s)", "(0.1s)") + "=" + CStr(CUInt(Define.IndataConfig(137)))

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------开关量输入口设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------開關量輸入口設置------------"
            Else
                ' The digital-input heading is followed by a blank slot and then four lines for
                ' each of the eight inputs.
                tmpListValue(tmpInt) = "------------Digital Inputs------------"
            End If
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            ' Eight inputs of 15 indices each, starting at 504; input n starts at 504 + 15*(n-1),
            ' so input 8 starts at 609. Only offsets 0-3 are printed: the function (from the
            ' loaded controller's input table), then the InputAv, InputRanage and Action texts.
            ' Offsets 4-14 are skipped.
            For tmpName = 504 To 623
                Select Case tmpName
                    ' Tracing input 3: it starts at 504 + 15*2 = 534. So 534 prints the function,
                    ' 535 InputAv, 536 InputRanage and 537 Action, and 538 to 548 are skipped
                    ' before input 4 starts at 549.
                    Case 504, 519, 534, 549, 564, 579, 594, 609
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' Define.ConfigControl supplies the function table, so the text
                            ' follows whichever controller model is loaded. Its Input table must
                            ' cover the stored code.
                            tmpString = Define.GetName(tmpName) + "=" + Define.ConfigControl.Input_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + Define.ConfigControl.Input_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + Define.ConfigControl.Input_E(Define.IndataConfig(tmpName))
                        End If
                    Case 505, 520, 535, 550, 565, 580, 595, 610
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' The stored InputAv code indexes the ParaSet array for the current
                            ' language.
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.InputAv_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.InputAv_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.InputAv_E(Define.IndataConfig(tmpName))
                        End If
                    Case 506, 521, 536, 551, 566, 581, 596, 611
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' The stored range code indexes InputRanage in the same way. An
                            ' out-of-range code ends the listing in the Catch.
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.InputRanage_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.InputRanage_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.InputRanage_E(Define.IndataConfig(tmpName))
                        End If
                    Case 507, 522, 537, 552, 567, 582, 597, 612
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' The fourth line of each input reuses the Action table shared with
                            ' other sections.
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.Action_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.Action_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.Action_E(Define.IndataConfig(tmpName))
                        End If
                    Case Else
                        Continue For
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = tmpString
            Next

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------继电器输出口设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------繼電器輸出口設置------------"
            Else
                ' The relay heading precedes the 26 pairs printed by the loop below.
                tmpListValue(tmpInt) = "------------Relay Outputs------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            ' Two runs of index pairs, 684-699 (8 pairs) and 734-769 (18 pairs). In each pair the
            ' even index prints from OutputAv or Av, and the odd index is an output function code
            ' looked up in the controller's output table. Indices 700-733 and 770-869 are skipped.
            For tmpName = 684 To 869
                Select Case tmpName
                    ' Tracing a pair: 684 prints an OutputAv text, then 685 looks up its code in
                    ' the controller's output table. If that table is this class's, a stored 29
                    ' shows "029 母排合闸输出" in simplified Chinese.
                    Case 684, 686, 688, 690, 692, 694, 696, 698
                        If CDbl(Define.InitValue(1)) = 0 Then
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.OutputAv_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.OutputAv_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.OutputAv_E(Define.IndataConfig(tmpName))
                        End If
                    Case 685, 687, 689, 691, 693, 695, 697, 699, 735, 737, 739, 741, 743, 745, 747, 749, 751, 753, _
                    755, 757, 759, 761, 763, 765, 767, 769
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' The function text follows Define.ConfigControl, so each loaded model
                            ' supplies its own output table. That table must have an entry at the
                            ' stored code.
                            tmpString = Define.GetName(tmpName) + "=" + Define.ConfigControl.Output_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + Define.ConfigControl.Output_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + Define.ConfigControl.Output_E(Define.IndataConfig(tmpName))
                        End If
                    Case 734, 736, 738, 740, 742, 744, 746, 748, 750, 752, 754, 756, 758, 760, 762, 764, 766, 768
                        If CDbl(Define.InitValue(1)) = 0 Then
                            ' The even indices of the second run use ParaSet.Av rather than
                            ' OutputAv, while their odd partners use the same output table as the
                            ' first run.
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.Av_C(Define.IndataConfig(tmpName))
                        ElseIf CDbl(Define.InitValue(1)) = 2 Then
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.Av_TW(Define.IndataConfig(tmpName))
                        Else
                            tmpString = Define.GetName(tmpName) + "=" + ParaSet.Av_E(Define.IndataConfig(tmpName))
                        End If
                    Case Else
                        Continue For
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = tmpString
            Next

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------模块配置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------模塊配置------------"
            Else
                ' The module heading is followed by 142 to 145 and 151. Indices 146 to 150 are not
                ' listed.
                tmpListValue(tmpInt) = "------------Module Settings------------"
            End If
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                ' 142 uses the ShangDianModule table, indexed by its stored code.
                tmpListValue(tmpInt) = Define.GetName(142) + "=" + ParaSet.ShangDianModule_C(Define.IndataConfig(142))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = Define.GetName(142) + "=" + ParaSet.ShangDianModule_TW(Define.IndataConfig(142))
            Else
                tmpListValue(tmpInt) = Define.GetName(142) + "=" + ParaSet.ShangDianModule_E(Define.IndataConfig(142))
            End If
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(143) + "=" + CStr(CUInt(Define.IndataConfig(143)))
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                ' 144 is a stored setting that is shown through the Language table. It is separate
                ' from Define.InitValue(1), which chooses the language of the listing itself.
                tmpListValue(tmpInt) = Define.GetName(144) + "=" + ParaSet.Language_C(Define.IndataConfig(144))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = Define.GetName(144) + "=" + ParaSet.Language_TW(Define.IndataConfig(144))
            Else
                tmpListValue(tmpInt) = Define.GetName(144) + "=" + ParaSet.Language_E(Define.IndataConfig(144))
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(145) + "=" + CStr(CUInt(Define.IndataConfig(145)))
            tmpInt = tmpInt + 1
            ' 151 follows 145 directly, so indices 146 to 150 are not listed.
            tmpListValue(tmpInt) = Define.GetName(151) + "=" + CStr(CUInt(Define.IndataConfig(151)))

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""


            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------定时开机设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------定時開機設置------------"
            Else
                tmpListValue(tmpInt) = "------------Scheduled Run------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' Scheduled-run block, 259-266. Index 261 selects which date field follows: 0 prints
            ' 262, 1 prints 263 as a weekday, and any other value prints neither.
            tmpListValue(tmpInt) = Define.GetName(259) + "=" + EnableLanguage(Define.IndataConfig(259))
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpInt = tmpInt + 1
                ' The DaiZai line for 260 appears only in the scheduled-run block. The
                ' scheduled-not-run block has no equivalent.
                tmpListValue(tmpInt) = Define.GetName(260) + "=" + ParaSet.DaiZai_C(Define.IndataConfig(260))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(261) + "=" + ParaSet.Cycle_C(Define.IndataConfig(261))
                ' The choice uses the raw stored value with no CDbl, and it is separate from the
                ' Cycle text printed just above.
                Select Case Define.IndataConfig(261)
                    Case 0
                        tmpInt = tmpInt + 1
                        ' The stored day is one above the printed number, so raw 16 prints as 15号.
                        ' The English branch drops the suffix.
                        tmpListValue(tmpInt) = Define.GetName(262) + "=" + CStr(Define.IndataConfig(262) - 1) + "号"
                    Case 1
                        tmpInt = tmpInt + 1
                        ' When 261 is 1, the weekday code in 263 indexes ParaSet.Week_C, and 262
                        ' is not printed.
                        tmpListValue(tmpInt) = Define.GetName(263) + "=" + ParaSet.Week_C(Define.IndataConfig(263))
                End Select
                tmpInt = tmpInt + 1
                ' 264 and 265 print raw in every language, whatever value 261 holds.
                tmpListValue(tmpInt) = Define.GetName(264) + "=" + CStr(CUInt(Define.IndataConfig(264)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(265) + "=" + CStr(CUInt(Define.IndataConfig(265)))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(260) + "=" + ParaSet.DaiZai_TW(Define.IndataConfig(260))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(261) + "=" + ParaSet.Cycle_TW(Define.IndataConfig(261))
                Select Case Define.IndataConfig(261)
                    Case 0
                        tmpInt = tmpInt + 1
                        ' The traditional suffix 號 is added after the same minus-one day value.
                        tmpListValue(tmpInt) = Define.GetName(262) + "=" + CStr(Define.IndataConfig(262) - 1) + "號"
                    Case 1
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(263) + "=" + ParaSet.Week_TW(Define.IndataConfig(263))
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(264) + "=" + CStr(CUInt(Define.IndataConfig(264)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(265) + "=" + CStr(CUInt(Define.IndataConfig(265)))
            Else
                tmpInt = tmpInt + 1
                ' The English branch follows the same order as the Chinese branches: load option,
                ' cycle, then the date field chosen by 261.
                tmpListValue(tmpInt) = Define.GetName(260) + "=" + ParaSet.DaiZai_E(Define.IndataConfig(260))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(261) + "=" + ParaSet.Cycle_E(Define.IndataConfig(261))
                Select Case Define.IndataConfig(261)
                    Case 0
                        tmpInt = tmpInt + 1
                        ' There is no suffix here. A raw 1 prints as 0 and a raw 16 as 15.
                        tmpListValue(tmpInt) = Define.GetName(262) + "=" + CStr(Define.IndataConfig(262) - 1)
                    Case 1
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(263) + "=" + ParaSet.Week_E(Define.IndataConfig(263))
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(264) + "=" + CStr(CUInt(Define.IndataConfig(264)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(265) + "=" + CStr(CUInt(Define.IndataConfig(265)))
            End If
            tmpInt = tmpInt + 1
            ' 266 closes the block in all three languages, after the branch-specific lines.
            tmpListValue(tmpInt) = Define.GetName(266) + "=" + CStr(CUInt(Define.IndataConfig(266)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------定时不开机设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------定時不開機設置------------"
            Else
                tmpListValue(tmpInt) = "------------Scheduled Not Run------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' Same layout as the scheduled-run block but without the load option. Index 271
            ' selects between day 272 (printed minus one) and weekday 273.
            tmpListValue(tmpInt) = Define.GetName(270) + "=" + EnableLanguage(Define.IndataConfig(270))
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpInt = tmpInt + 1
                ' Unlike the scheduled-run block, this one goes straight from the flag to the
                ' cycle, with no DaiZai line.
                tmpListValue(tmpInt) = Define.GetName(271) + "=" + ParaSet.Cycle_C(Define.IndataConfig(271))
                Select Case Define.IndataConfig(271)
                    Case 0
                        tmpInt = tmpInt + 1
                        ' As in the run block, the stored day is printed one lower with the 号
                        ' suffix, so a raw 10 reads 9号.
                        tmpListValue(tmpInt) = Define.GetName(272) + "=" + CStr(Define.IndataConfig(272) - 1) + "号"
                    Case 1
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(273) + "=" + ParaSet.Week_C(Define.IndataConfig(273))
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(274) + "=" + CStr(CUInt(Define.IndataConfig(274)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(275) + "=" + CStr(CUInt(Define.IndataConfig(275)))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(271) + "=" + ParaSet.Cycle_TW(Define.IndataConfig(271))
                Select Case Define.IndataConfig(271)
                    Case 0
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(272) + "=" + CStr(Define.IndataConfig(272) - 1) + "號"
                    Case 1
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(273) + "=" + ParaSet.Week_TW(Define.IndataConfig(273))
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(274) + "=" + CStr(CUInt(Define.IndataConfig(274)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(275) + "=" + CStr(CUInt(Define.IndataConfig(275)))
            Else
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(271) + "=" + ParaSet.Cycle_E(Define.IndataConfig(271))
                Select Case Define.IndataConfig(271)
                    Case 0
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(272) + "=" + CStr(Define.IndataConfig(272) - 1)
                    Case 1
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(273) + "=" + ParaSet.Week_E(Define.IndataConfig(273))
                End Select
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(274) + "=" + CStr(CUInt(Define.IndataConfig(274)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(275) + "=" + CStr(CUInt(Define.IndataConfig(275)))
            End If
            tmpInt = tmpInt + 1
            ' 276 is printed after the branch in every language, closing the scheduled-not-run
            ' block.
            tmpListValue(tmpInt) = Define.GetName(276) + "=" + CStr(CUInt(Define.IndataConfig(276)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------维护设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------維護設置------------"
            Else
                tmpListValue(tmpInt) = "------------Maintenance------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' Indices 267-269 sit between the two schedule blocks in storage but are listed after
            ' them.
            tmpListValue(tmpInt) = Define.GetName(267) + "=" + EnableLanguage(Define.IndataConfig(267))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(268) + "=" + CStr(CUInt(Define.IndataConfig(268)))
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                ' 269 uses the Action table, so the maintenance action shares its texts with the
                ' other action settings.
                tmpListValue(tmpInt) = Define.GetName(269) + "=" + ParaSet.Action_C(Define.IndataConfig(269))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = Define.GetName(269) + "=" + ParaSet.Action_TW(Define.IndataConfig(269))
            Else
                tmpListValue(tmpInt) = Define.GetName(269) + "=" + ParaSet.Action_E(Define.IndataConfig(269))
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------选择性配置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------選擇性配置------------"
            Else
                tmpListValue(tmpInt) = "------------Alternative Config------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            ' Three alternative configurations at 870, 880 and 890, ten indices each. Offsets
            ' print in this order: +0, +1, +2, +3, +5, +4, +6, +8, +9. Offset +7 is never printed.
            For i = 0 To 2
                Select Case i
                    Case 0
                        ' The base index is reassigned on each pass. Every line below adds a fixed
                        ' offset, so 880 + 5 reads index 885.
                        tmpName = 870
                    Case 1
                        tmpName = 880
                    Case 2
                        tmpName = 890
                End Select

                tmpInt = tmpInt + 1
                ' Offset +0 is the on/off flag of the alternative configuration.
                tmpListValue(tmpInt) = Define.GetName(tmpName + 0) + "=" + EnableLanguage(Define.IndataConfig(tmpName + 0))


                If CDbl(Define.InitValue(1)) = 0 Then
                    tmpInt = tmpInt + 1
                    ' Offset +1 is printed with the unchanged name. Offset +2 uses the same
                    ' MainsType table but has its name rewritten.
                    tmpListValue(tmpInt) = Define.GetName(tmpName + 1) + "=" + ParaSet.MainsType_C(Define.IndataConfig(tmpName + 1))
                    tmpInt = tmpInt + 1
                    ' The name's 发电 (Gen in English) becomes 母排 (Bus), so this second type reads
                    ' as the bus type.
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 2), "发电", "母排") + "=" + ParaSet.MainsType_C(Define.IndataConfig(tmpName + 2))
                ElseIf CDbl(Define.InitValue(1)) = 2 Then
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Define.GetName(tmpName + 1) + "=" + ParaSet.MainsType_TW(Define.IndataConfig(tmpName + 1))
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 2), "發電", "母排") + "=" + ParaSet.MainsType_TW(Define.IndataConfig(tmpName + 2))
                Else
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Define.GetName(tmpName + 1) + "=" + ParaSet.MainsType_E(Define.IndataConfig(tmpName + 1))
                    tmpInt = tmpInt + 1
                    ' VB Replace compares case-sensitively by default, so only "Gen" with that
                    ' exact capitalisation becomes "Bus".
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 2), "Gen", "Bus") + "=" + ParaSet.MainsType_E(Define.IndataConfig(tmpName + 2))
                End If
                tmpInt = tmpInt + 1
                ' Offset +3 prints its raw value with no unit label.
                tmpListValue(tmpInt) = Define.GetName(tmpName + 3) + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 3)))
                ' The (0.1Hz) label on +5 is left off only when the language code is exactly 1. A
                ' code such as 3 gets English tables elsewhere but still gets the label here.
                If CDbl(Define.InitValue(1)) = 1 Then
                    tmpInt = tmpInt + 1
                    ' For language code 1, the +5 line carries no unit. All other codes take the
                    ' branch below.
                    tmpListValue(tmpInt) = Define.GetName(tmpName + 5) + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 5)))
                Else
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Define.GetName(tmpName + 5) + "(0.1Hz)=" + CStr(CUInt(Define.IndataConfig(tmpName + 5)))
                End If
                If CDbl(Define.InitValue(1)) = 0 Then
                    tmpInt = tmpInt + 1
                    ' Offset +4 is printed after +5, and its name gets the same 发电→母排 rewrite as
                    ' +2.
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 4), "发电", "母排") + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 4)))
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 6), "发电", "母排") + "(0.1Hz)=" + CStr(CUInt(Define.IndataConfig(tmpName + 6)))
                ElseIf CDbl(Define.InitValue(1)) = 2 Then
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 4), "發電", "母排") + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 4)))
                    tmpInt = tmpInt + 1
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 6), "發電", "母排") + "(0.1Hz)=" + CStr(CUInt(Define.IndataConfig(tmpName + 6)))
                Else
                    tmpInt = tmpInt + 1
                    ' In English, "Gen" becomes "Bus" in the names of +4 and +6, the same rewrite
                    ' applied to +2.
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 4), "Gen", "Bus") + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 4)))
                    tmpInt = tmpInt + 1
                    ' In the English branch +6 has no (0.1Hz) label, while both Chinese branches
                    ' add it.
                    tmpListValue(tmpInt) = Replace(Define.GetName(tmpName + 6), "Gen", "Bus") + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 6)))
                End If
                tmpInt = tmpInt + 1
                ' +8 and +9 close each configuration as raw values. The loop then moves to the
                ' next base, 880 or 890.
                tmpListValue(tmpInt) = Define.GetName(tmpName + 8) + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 8)))
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(tmpName + 9) + "=" + CStr(CUInt(Define.IndataConfig(tmpName + 9)))
            Next

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------同步设置------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------同步設置------------"
            Else
                tmpListValue(tmpInt) = "------------Sync------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""


            tmpInt = tmpInt + 1
            ' 958 and 959 print raw with no unit, ahead of the two frequency values.
            tmpListValue(tmpInt) = Define.GetName(958) + "=" + CStr(CUInt(Define.IndataConfig(958)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(959) + "=" + CStr(CUInt(Define.IndataConfig(959)))
            tmpInt = tmpInt + 1
            ' Raw 500 prints as 500 and means 50.0 Hz.
            tmpListValue(tmpInt) = Define.GetName(960) + "(0.1Hz)=" + CStr(CUInt(Define.IndataConfig(960)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(961) + "(0.1Hz)=" + CStr(CUInt(Define.IndataConfig(961)))
            tmpInt = tmpInt + 1
            ' 962 prints raw after the two "(0.1Hz)" lines.
            tmpListValue(tmpInt) = Define.GetName(962) + "=" + CStr(CUInt(Define.IndataConfig(962)))

            tmpInt = tmpInt + 1
            ' A raw 30 means 3.0 s.
            tmpListValue(tmpInt) = Define.GetName(1002) + "(0.1s)=" + CStr(CUInt(Define.IndataConfig(1002)))
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpInt = tmpInt + 1
                ' 1003 uses the shared Action table, indexed by its stored code.
                tmpListValue(tmpInt) = Define.GetName(1003) + "=" + ParaSet.Action_C(Define.IndataConfig(1003))
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(1003) + "=" + ParaSet.Action_TW(Define.IndataConfig(1003))
            Else
                tmpInt = tmpInt + 1
                tmpListValue(tmpInt) = Define.GetName(1003) + "=" + ParaSet.Action_E(Define.IndataConfig(1003))
            End If

            tmpInt = tmpInt + 1
            ' 1007 prints raw, just before the three-way text for 1008.
            tmpListValue(tmpInt) = Define.GetName(1007) + "=" + CStr(CUInt(Define.IndataConfig(1007)))
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpInt = tmpInt + 1
                ' Only 0, 1 and 2 have text. Any other value leaves the already-reserved slot as
                ' Nothing, so the line drops out of the listing.
                Select Case Define.IndataConfig(1008)
                    Case 0
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=无"
                    Case 1
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=警告"
                    Case 2
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=跳闸"
                End Select


            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpInt = tmpInt + 1
                ' This is the same mapping in traditional form. Only 0, 1 and 2 produce a line.
                Select Case Define.IndataConfig(1008)
                    Case 0
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=無"
                    Case 1
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=警告"
                    Case 2
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=跳閘"
                End Select
            Else
                tmpInt = tmpInt + 1
                ' In English the three values read None, Warn and Trip. Any other value leaves its
                ' slot empty as well.
                Select Case Define.IndataConfig(1008)
                    Case 0
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=None"
                    Case 1
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=Warn"
                    Case 2
                        tmpListValue(tmpInt) = Define.GetName(1008) + "=Trip"
                End Select
            End If

            tmpInt = tmpInt + 1
            ' The baud rate table is the same in every language.
            tmpListValue(tmpInt) = Define.GetName(1016) + "=" + ParaSet.MSCBaudRate(Define.IndataConfig(1016))
            tmpInt = tmpInt + 1
            ' 1005, 1006, 1058 and 1059 print their raw values.
            tmpListValue(tmpInt) = Define.GetName(1005) + "=" + CStr(CUInt(Define.IndataConfig(1005)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(1006) + "=" + CStr(CUInt(Define.IndataConfig(1006)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(1058) + "=" + CStr(CUInt(Define.IndataConfig(1058)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(1059) + "=" + CStr(CUInt(Define.IndataConfig(1059)))
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpInt = tmpInt + 1
                ' 1060 follows the same rule as 1008: the slot is reserved first, so a value
                ' outside 0 to 2 leaves it as Nothing.
                Select Case Define.IndataConfig(1060)
                    Case 0
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=无"
                    Case 1
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=警告"
                    Case 2
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=跳闸"
                End Select

            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpInt = tmpInt + 1
                Select Case Define.IndataConfig(1060)
                    Case 0
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=無"
                    Case 1
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=警告"
                    Case 2
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=跳閘"
                End Select
            Else
                tmpInt = tmpInt + 1
                ' These are the English texts for 1060, the same three as for 1008.
                Select Case Define.IndataConfig(1060)
                    Case 0
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=None"
                    Case 1
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=Warn"
                    Case 2
                        tmpListValue(tmpInt) = Define.GetName(1060) + "=Trip"
                End Select
            End If


            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""

            tmpInt = tmpInt + 1
            If CDbl(Define.InitValue(1)) = 0 Then
                tmpListValue(tmpInt) = "------------同步校准------------"
            ElseIf CDbl(Define.InitValue(1)) = 2 Then
                tmpListValue(tmpInt) = "------------同步校準------------"
            Else
                ' The calibration heading precedes 1017, 1018, 963 and eight percentage values.
                tmpListValue(tmpInt) = "------------Sync Calibration------------"
            End If

            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = ""
            tmpInt = tmpInt + 1
            ' 1017 and 1018 print their raw values.
            tmpListValue(tmpInt) = Define.GetName(1017) + "=" + CStr(CUInt(Define.IndataConfig(1017)))
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(1018) + "=" + CStr(CUInt(Define.IndataConfig(1018)))
            tmpInt = tmpInt + 1
            ' The unit text is added to the name, and the value is printed unscaled.
            tmpListValue(tmpInt) = Define.GetName(963) + "(0.10Hz)=" + CStr(CUInt(Define.IndataConfig(963)))
            tmpInt = tmpInt + 1
            ' The percent sign is appended after the raw value with no scaling, unlike the other
            ' units, which go into the name.
            tmpListValue(tmpInt) = Define.GetName(976) + "=" + CStr(CUInt(Define.IndataConfig(976))) + "%"
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(977) + "=" + CStr(CUInt(Define.IndataConfig(977))) + "%"
            tmpInt = tmpInt + 1
            ' The order runs 976, 977, then 968 to 971, then 978 and 979. Indices 972 to 975 do
            ' not appear in the listing.
            tmpListValue(tmpInt) = Define.GetName(968) + "=" + CStr(CUInt(Define.IndataConfig(968))) + "%"
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(969) + "=" + CStr(CUInt(Define.IndataConfig(969))) + "%"
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(970) + "=" + CStr(CUInt(Define.IndataConfig(970))) + "%"
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(971) + "=" + CStr(CUInt(Define.IndataConfig(971))) + "%"
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(978) + "=" + CStr(CUInt(Define.IndataConfig(978))) + "%"
            tmpInt = tmpInt + 1
            tmpListValue(tmpInt) = Define.GetName(979) + "=" + CStr(CUInt(Define.IndataConfig(979))) + "%"
            ' This line exists only in the simplified Chinese listing and takes its value from the
            ' live Define.RealTimeSync(51), not from IndataConfig. Values other than 0-2 add
            ' nothing.
            If CDbl(Define.InitValue(1)) = 0 Then
                ' The Select Case compares the live value directly, with no CDbl conversion.
                Select Case Define.RealTimeSync(51)
                    Case 0
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(1009) + "=发电控制模式"
                    Case 1
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(1009) + "=市电控制模式"
                    Case 2
                        tmpInt = tmpInt + 1
                        tmpListValue(tmpInt) = Define.GetName(1009) + "=负载接收模式"
                End Select
            End If
            ' Walks every slot up to 500, not just up to tmpInt, and skips the Nothing slots.
            For i = 0 To tmpListValue.GetUpperBound(0)
                ' Slots passed over by the 1008, 1060 or 1009 cases stay Nothing and are left out
                ' here.
                If tmpListValue(i) Is Nothing Then
                    Continue For
                Else
                    ' Print adds no line break, so each line carries its own vbCrLf. Only slot
                    ' 500, when filled, is written without one.
                    If i = tmpListValue.GetUpperBound(0) Then
                        Print(tmpFileNum, tmpListValue(i))
                    Else
                        ' Every line except slot 500 carries its own vbCrLf, so one slot becomes
                        ' one line when pd_PrintPage reads the file back.
                        Print(tmpFileNum, tmpListValue(i) & vbCrLf)
                    End If

                End If
            Next

            ' The file must be closed before the preview starts, because pd_BeginPrint opens it
            ' again for reading.
            FileClose(tmpFileNum)
        Catch ex As Exception
            ' A file number was obtained only when tmpFileNum is not 0, so the close is attempted
            ' only in that case.
            If tmpFileNum <> 0 Then FileClose(tmpFileNum)
            ' The message text comes from Common.Info for the print-error entry. The same entry is
            ' used when the preview fails.
            MsgBox(Common.Info(ParaSet.info_Text.打印发生错误))
            ' Returning here skips the preview, so this call never shows whatever part of the file
            ' was written before the failure.
            Return
        End Try

        '保存好文档，开始预览、打印文档
        Try
            ' Must be set before the preview starts, because pd_PrintPage measures line height
            ' with this font.
            printFont = New Font("Arial", 10)

            ' The document has no printer settings set here, so it uses the system default printer
            ' and page settings.
            Dim pd As New Printing.PrintDocument()
            ' A new PrintDocument with fresh handlers is built on each call, so handlers from
            ' earlier calls stay on their old documents.
            AddHandler pd.BeginPrint, New Printing.PrintEventHandler(AddressOf pd_BeginPrint)
            ' EndPrint closes the reader after each pass and reports completion only for a real
            ' print.
            AddHandler pd.EndPrint, New Printing.PrintEventHandler(AddressOf pd_EndPrint)
            ' PrintPage is raised once per page until pd_PrintPage sets HasMorePages to False.
            AddHandler pd.PrintPage, New Printing.PrintPageEventHandler(AddressOf pd_PrintPage)

            '指定要预览的文档
            PrintPreviewDialog1.Document = pd
            ' Zoom 1 shows the preview at 100 %.
            PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
            ' The preview window opens maximised, which suits the two-column layout at 100 % zoom.
            PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            ' The dialog is modal. While it is open, the preview renders by running BeginPrint,
            ' PrintPage and EndPrint once. Pressing print in the dialog runs the whole cycle again
            ' against the printer.
            PrintPreviewDialog1.ShowDialog()
            '关闭文件
            streamToPrint.Close()
        Catch ex As Exception
            '关闭文件
            If streamToPrint IsNot Nothing Then streamToPrint.Close()
            ' Errors raised while the preview is shown or built end here, with the same
            ' print-error message as a failure while writing the file.
            MsgBox(Common.Info(ParaSet.info_Text.打印发生错误))
        End Try

    End Sub

    ''' <summary>
    ''' Only 1 reads as enabled, so any other stored value, including 2, prints as disabled. Codes 0
    ''' and 2 return the same text because both Chinese forms write it alike.
    ''' </summary>
    Public Shared Function EnableLanguage(ByVal tmpShort As UShort) As String
        ' The language code is read on every call, so each flag line in a listing follows whatever
        ' code is current at that moment.
        If CDbl(Define.InitValue(1)) = 0 Then
            If tmpShort = 1 Then
                Return "使能"
            Else
                Return "不使能"
            End If
        ElseIf CDbl(Define.InitValue(1)) = 2 Then
            If tmpShort = 1 Then
                Return "使能"
            Else
                Return "不使能"
            End If
        Else
            ' Every language code other than 0 and 2, including 1, gets the English pair Enable
            ' and Disable.
            If tmpShort = 1 Then
                Return "Enable"
            Else
                Return "Disable"
            End If
        End If
    End Function

    Private Shared Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' This is recalculated on every page from that page's margins and the font height on the
        ' page's Graphics.
        Dim linesPerPage As Integer = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        ' MarginBounds is in hundredths of an inch, so text starts half an inch left of and above
        ' the margin.
        Dim leftMargin As Single = ev.MarginBounds.Left - 50
        Dim topMargin As Single = ev.MarginBounds.Top - 50
        Dim line As String = Nothing
        '得到一页中最大的行数
        linesPerPage = 2 * (CInt(ev.MarginBounds.Height / _
           printFont.GetHeight(ev.Graphics)) + 7)
        ' Each column holds round(margin height / line height) + 7 rows, and a page holds twice
        ' that. For example, a 900-unit height and a 16-unit line give 56 + 7 = 63 rows per
        ' column, or 126 lines per page. Because the column starts 50 units high and has 7 extra
        ' rows, it runs into the bottom margin. The doubled value is always even, so linesPerPage
        ' / 2 splits it exactly.
        PageNum = PageNum + 1
        If CDbl(Define.InitValue(1)) = 0 Then
            ' The title at y 10 and the page number at y 30 are fixed positions above the shifted
            ' top margin.
            ev.Graphics.DrawString("HGM9560模块配置清单", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat())
            ' The x position is MarginBounds.Width - 100, measured from the page edge. With 1-inch
            ' margins on an 8.5-inch page, the width is 650, so the number starts at 550.
            ev.Graphics.DrawString("第" & PageNum & "页", New Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat)
            '不循环读取，只读取一页文档
            '读取行中的数据，读取一定的行数，在读到行末时，硬盘会自动停止读取，以减少占用内存
            While count < linesPerPage
                ' ReadLine returns Nothing at end of file, which ends the page early. Blank lines
                ' from the listing still take a row.
                line = streamToPrint.ReadLine()
                If line Is Nothing Then
                    Exit While
                End If
                ' The first half of a page's lines fills the left column, and the rest restart at
                ' topMargin in the right column. The right column sits 400 units right on page 2
                ' (480 in English) and 300 on every other page.
                If count < linesPerPage / 2 Then
                    '得到第一列中每行的纵坐标
                    yPos = topMargin + (count * _
                      printFont.GetHeight(ev.Graphics))
                    ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                       leftMargin, yPos, New StringFormat())
                Else
                    '得到第二列中每行的纵坐标
                    If PageNum = 2 Then
                        ' The row restarts from 0 in the right column. With 126 lines per page,
                        ' count 63 becomes row 0 at topMargin.
                        yPos = topMargin + ((count - linesPerPage / 2) * _
                          printFont.GetHeight(ev.Graphics))
                        ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                           leftMargin + 400, yPos, New StringFormat())
                    Else
                        yPos = topMargin + ((count - linesPerPage / 2) * _
                          printFont.GetHeight(ev.Graphics))
                        ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                           leftMargin + 300, yPos, New StringFormat())
                    End If

                End If
                ' The counter rises once for each line read, blank lines included, so blank lines
                ' take a row in the column.
                count += 1
            End While
        ElseIf CDbl(Define.InitValue(1)) = 2 Then
            ' This traditional branch matches the code-0 branch except for the title and page
            ' text. The column offsets are still 400 on page 2 and 300 elsewhere.
            ev.Graphics.DrawString("HGM9560模塊配置清單", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat())
            ev.Graphics.DrawString("第" & PageNum & "頁", New Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat)
            '不循环读取，只读取一页文档
            '读取行中的数据，读取一定的行数，在读到行末时，硬盘会自动停止读取，以减少占用内存
            While count < linesPerPage
                line = streamToPrint.ReadLine()
                If line Is Nothing Then
                    Exit While
                End If
                If count < linesPerPage / 2 Then
                    '得到第一列中每行的纵坐标
                    yPos = topMargin + (count * _
                      printFont.GetHeight(ev.Graphics))
                    ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                       leftMargin, yPos, New StringFormat())
                Else
                    '得到第二列中每行的纵坐标
                    If PageNum = 2 Then
                        yPos = topMargin + ((count - linesPerPage / 2) * _
                          printFont.GetHeight(ev.Graphics))
                        ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                           leftMargin + 400, yPos, New StringFormat())
                    Else
                        yPos = topMargin + ((count - linesPerPage / 2) * _
                          printFont.GetHeight(ev.Graphics))
                        ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                           leftMargin + 300, yPos, New StringFormat())
                    End If
                End If
                count += 1
            End While
        Else
            ' The English branch prints its title and "Page n". Its right column on page 2 sits
            ' 480 units in, further than in either Chinese branch.
            ev.Graphics.DrawString("HGM9560 Configuration", New Font("Arial", 14), Brushes.Black, leftMargin, 10, New StringFormat())
            ev.Graphics.DrawString("Page " & PageNum, New Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat)
            '不循环读取，只读取一页文档
            '读取行中的数据，读取一定的行数，在读到行末时，硬盘会自动停止读取，以减少占用内存
            While count < linesPerPage
                line = streamToPrint.ReadLine()
                If line Is Nothing Then
                    Exit While
                End If
                If count < linesPerPage / 2 Then
                    '得到第一列中每行的纵坐标
                    yPos = topMargin + (count * _
                      printFont.GetHeight(ev.Graphics))
                    ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                       leftMargin, yPos, New StringFormat())
                Else
                    '得到第二列中每行的纵坐标
                    If PageNum = 2 Then
                        yPos = topMargin + ((count - linesPerPage / 2) * _
                          printFont.GetHeight(ev.Graphics))
                        ' Only page 2 in English uses 480. Every other page in every language uses
                        ' 300.
                        ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                           leftMargin + 480, yPos, New StringFormat())
                    Else
                        yPos = topMargin + ((count - linesPerPage / 2) * _
                          printFont.GetHeight(ev.Graphics))
                        ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                           leftMargin + 300, yPos, New StringFormat())
                    End If
                End If
                count += 1
            End While
        End If
        '判断是否已到文件末尾
        If Not (streamToPrint.EndOfStream = True) Then
            ' HasMorePages follows EndOfStream, so a file that ends exactly at a page boundary
            ' adds no empty page.
            ev.HasMorePages = True '表明有更多的页面，将会再次调用该方法
        Else
            ' At end of stream this is the last page, and the PrintDocument then raises EndPrint.
            ev.HasMorePages = False
        End If
    End Sub

    Private Shared Sub pd_BeginPrint(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintEventArgs)
        ' Runs at the start of every pass, for the preview and for the real print alike, so the
        ' counter restarts and the file is read from its first line each time.
        PageNum = 0

        If CDbl(Define.InitValue(1)) = 0 Then
            ' The encoding must match how PrintConfig wrote the file: GB2312 for code 0, Big5 for
            ' code 2, and otherwise the StreamReader default, UTF-8, which fits the English
            ' listing.
            streamToPrint = New System.IO.StreamReader(Application.StartupPath + "\PrintConfigHGM7XXXTemp.hgm", System.Text.Encoding.GetEncoding("GB2312"))
        ElseIf CDbl(Define.InitValue(1)) = 2 Then
            ' Code 2 reads the file as Big5. Every other code except 0 falls to the reader's
            ' default encoding below.
            streamToPrint = New System.IO.StreamReader(Application.StartupPath + "\PrintConfigHGM7XXXTemp.hgm", System.Text.Encoding.GetEncoding("big5"))
        Else
            streamToPrint = New System.IO.StreamReader(Application.StartupPath + "\PrintConfigHGM7XXXTemp.hgm")
        End If

    End Sub

    Private Shared Sub pd_EndPrint(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintEventArgs)
        ' Closing here ends each pass. PrintConfig closes the reader again after the dialog.
        streamToPrint.Close()
        ' The preview pass reports PrintToPreview, so the completion message appears only after
        ' sending to a printer, and only if the job was not cancelled.
        If ev.PrintAction = Printing.PrintAction.PrintToPrinter Then
            ' The job still counts as finished only when it was not cancelled. Otherwise no
            ' message appears, even though the reader was closed above.
            If ev.Cancel = False Then
                ' The message and its caption both come from Common.Info entries, and the message
                ' uses the information style.
                MsgBox(Common.Info(ParaSet.info_Text.打印完毕), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
            End If
        End If
    End Sub

End Class
