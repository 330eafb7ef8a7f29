''' <summary>
''' Shared lookup tables for a device-configuration interface: language variants of label lists,
''' several enums, and name arrays built from those enums. There are no methods; every member is a
''' public module-level field, set by its initializer before the module is first used. Callers
''' choose the array for the current language and index it by position. Within one list, the
''' language variants line up by index, and several lists also line up with an enum's values.
''' Because these are public arrays, any caller can reassign an element, and the change is seen
''' everywhere in the program.
''' </summary>
Module Mod_ParaSet
    ''' <summary>
    ''' Members take implicit values 0 to 11 in declaration order, so PV is 0 and Charge is 11.
    ''' Inserting a member mid-list shifts every later value.
    ''' </summary>
    Public Enum enum_Ico
        PV
        Gen
        Mains
        Cloud
        Load
        Pcs
        Saving
        H2O2
        Car
        CO2
        Money
        Charge
    End Enum

    ''' <summary>
    ''' Serial baud rates stored as text, lowest first, so a selected index maps back to a rate by
    ''' position; index 3 is "9600". Parse the string when a numeric rate is needed.
    ''' </summary>
    Public BandStr() As String = {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"}
    ''' <summary>
    ''' CAN bit rates in bits per second, stored as text; index 4 is "125000", i.e. 125 kbit/s.
    ''' </summary>
    Public CANBandStr() As String = {"10000", "20000", "50000", "100000", "125000", "250000", "500000", "1000000"}

    ''' <summary>
    ''' The order runs against the value: index 0 means two stop bits and index 1 means one. The
    ''' selected index therefore cannot be used as the stop-bit count itself.
    ''' </summary>
    Public StopBitStr() As String = {"2", "1"}
    ''' <summary>
    ''' Parity labels are in the same order in all three language arrays: index 0 is none, 1 is odd
    ''' and 2 is even.
    ''' </summary>
    Public CheckBitStr_C() As String = {"无", "奇校验", "偶校验"}
    Public CheckBitStr_TW() As String = {"無", "奇校驗", "偶校驗"}

    Public CheckBitStr_E() As String = {"None", "Odd Parity", "Even Parity"}

    ''' <summary>
    ''' In every language variant, indexes 0 to 3 are the four RS485 ports, 4 is CAN and 5 is the
    ''' network port.
    ''' </summary>
    Public ComPortStr_C() As String = {"RS485-1", "RS485-2", "RS485-3", "RS485-4", "CAN", "以太网口"}
    Public ComPortStr_TW() As String = {"RS485-1", "RS485-2", "RS485-3", "RS485-4", "CAN", "以太网口"}
    Public ComPortStr_E() As String = {"RS485-1", "RS485-2", "RS485-3", "RS485-4", "CAN", "Network"}

    ''' <summary>
    ''' Modbus read function codes written as hex text, where index i holds code i+1. Index 2 is
    ''' "0x03", and Convert.ToByte("0x03", 16) yields 3.
    ''' </summary>
    Public FunctionCode_Str() As String = {"0x01", "0x02", "0x03", "0x04"}

    ''' <summary>
    ''' Index 0 is MODBUS and 1 is CAN. ProtoType below puts None at 0, so ProtoType.Modbus (value
    ''' 1) sits one place higher than "MODBUS" does here.
    ''' </summary>
    Public ComType() As String = {"MODBUS", "CAN"}
    ''' <summary>
    ''' These labels follow the ComputationType enum by position: index 0 for Number, 1 for
    ''' NumberString, 2 for BitString. So ComputationType_E(CInt(ComputationType.BitString)) gives
    ''' "String(Bit)".
    ''' </summary>
    Public ComputationType_C() As String = {"浮点型", "字符串(值)", "字符串(位)"}
    Public ComputationType_TW() As String = {"浮點型", "字符串(值)", "字符串(位)"}
    Public ComputationType_E() As String = {"Float", "String(Value)", "String(Bit)"}
    ' Modbus-TCP/RTU类型
    Public InputTypesStr() As String = [Enum].GetNames(GetType(InputTypes))
    ''' <summary>
    ''' Enum.GetNames returns names sorted by underlying value. So InputTypesStr(i) names InputTypes
    ''' value i (index 6 is "INT16_AB"), and OutputTypesStr(i) names OutputTypes value i (index 0 is
    ''' "INT16_AB"). Both arrays are built from the enum types alone, so adding or reordering enum
    ''' members changes them with no edit here.
    ''' </summary>
    Public OutputTypesStr() As String = [Enum].GetNames(GetType(OutputTypes))

    ''' <summary>
    ''' Unit symbols shown next to values; only index-based lookups depend on the order, e.g. index
    ''' 2 is "kW".
    ''' </summary>
    Public CommUnit() As String = {"V", "A", "kW", "kvar", "kVA", "kWh", "kvarh", "kVAh", "r/min", "%", "℃", "kPa", "bar", "h", "min", "s", "Hz"}

    ''' <summary>
    ''' Chart kinds in the same order across the three arrays, from index 0 (line chart) to index 4
    ''' (pie chart).
    ''' </summary>
    Public CurveType_C() As String = {"折线图", "柱状图", "上下直方图", "环形图", "饼图"}
    Public CurveType_TW() As String = {"折線圖", "直方圖", "上下直方圖", "環形圖", "餅圖"}
    Public CurveType_E() As String = {"Line Chart", "Histogram", "Bar Chart with Negative Value", "Doughnut Chart", "Pie Chart"}
    ''' <summary>
    ''' Storage granularities in the same order in each language, from minute at index 0 to year at
    ''' index 4.
    ''' </summary>
    Public DataBaseType_C() As String = {"分数据库", "时数据库", "天数据库", "月数据库", "年数据库"}
    Public DataBaseType_TW() As String = {"分數據庫", "時數據庫", "天數據庫", "月數據庫", "年數據庫"}
    Public DataBaseType_E() As String = {"Database(Minute)", "Database(Hour)", "Database(Day)", "Database(Month)", "Database(Year)"}
    ''' <summary>
    ''' Index 0 is single-point data and index 1 is cumulative data, in every variant.
    ''' </summary>
    Public DataType_C() As String = {"单点数据", "累计数据"}
    Public DataType_TW() As String = {"單點數據", "累計數據"}
    Public DataType_E() As String = {"Single point data", "Cumulative data"}

    ''' <summary>
    ''' All three variants keep Chinese at index 0 and English at index 1; only the language of the
    ''' labels differs.
    ''' </summary>
    Public LangStr_C() As String = {"中文", "English"}
    Public LangStr_TW() As String = {"中文", "英文"}
    Public LangStr_E() As String = {"中文", "English"}

    ''' <summary>
    ''' Values 0 and 1 line up with the ConfigTypeStr arrays, so
    ''' ConfigTypeStr_E(CInt(ConfigType.Number)) is "Float".
    ''' </summary>
    Enum ConfigType
        Button
        Number
    End Enum

    Public ConfigTypeStr_C() As String = {"按键型", "浮点型"}
    Public ConfigTypeStr_TW() As String = {"按鍵型", "浮點型"}
    Public ConfigTypeStr_E() As String = {"Key", "Float"}

    ''' <summary>
    ''' Values 0 to 2 match the ConfigLevelStr positions: None is no password, NeedConfirm is
    ''' confirm only, NeedPassword is password confirmation.
    ''' </summary>
    Enum ConfigLevel
        None
        NeedConfirm
        NeedPassword
    End Enum

    Public ConfigLevelStr_C() As String = {"无需密码", "仅确认", "密码确认"}
    Public ConfigLevelStr_TW() As String = {"無需密碼", "僅確認", "密碼確認"}
    Public ConfigLevelStr_E() As String = {"No password required", "Confirm only", "Password confirmation"}

    ''' <summary>
    ''' Index 0 means the value is not stored. Indexes 1 to 7 run from per second through per
    ''' minute, hour, day, month and year to lifetime.
    ''' </summary>
    Public SaveCycle_C() As String = {"不存储", "每秒", "每分", "每时", "每日", "每月", "每年", "终生"}
    Public SaveCycle_TW() As String = {"不存儲", "每秒", "每分", "每時", "每日", "每月", "每年", "終生"}
    Public SaveCycle_E() As String = {"Unsave", "Second", "Minute", "Hour", "Day", "Month", "Year", "Lifetime"}

    ''' <summary>
    ''' Values are None 0, Modbus 1 and CAN 2; protoTypeStr below depends on this order.
    ''' </summary>
    Enum ProtoType
        None
        Modbus
        CAN
    End Enum
    ''' <summary>
    ''' Built from the enum names, so it holds "None", "Modbus" and "CAN" in value order and can be
    ''' indexed with CInt of a ProtoType value.
    ''' </summary>
    Public protoTypeStr() As String = [Enum].GetNames(GetType(ProtoType))

    ''' <summary>
    ''' The three language arrays align by index; for example, index 4 is "PCS" in each and index 7
    ''' is the meter entry.
    ''' </summary>
    Public DeviceType_C() As String = {"市电", "油机", "风机", "光伏", "PCS", "BMS", "负载", "电表", "空调", "汇流柜", "液冷", "消防", "EMS", "扩展输入口", "扩展输出口", "除湿器"}
    Public DeviceType_TW() As String = {"市電", "油機", "風機", "光伏", "PCS", "BMS", "負載", "電錶", "空調", "匯流櫃", "液冷", "消防", "EMS", "擴展輸入口", "擴展輸出口", "除濕器"}
    Public DeviceType_E() As String = {"Mains", "Gen", "WTS", "PV", "PCS", "BMS", "Load", "Meter", "Air conditioner", "Collecting tank", "Liquid cooling", "Fire control", "EMS", "Extended input", "Extended output", "Dehumidifier"}

    ''' <summary>
    ''' Display labels ordered from UTC-12:00 to UTC+14:00. The TW and E arrays and the TimeZone
    ''' identifier array below follow the same order, so one selected index picks both a label and
    ''' its zone identifier.
    ''' </summary>
    Public TimeZone_C() As String = {"(UTC-12:00) 国际日期变更线西", "(UTC-11:00) 协调世界时-11", "(UTC-10:00) 阿留申群岛", "(UTC-10:00) 夏威夷", "(UTC-09:30) 马克萨斯群岛", "(UTC-09:00) 阿拉斯加", "(UTC-09:00) 协调世界时-09", "(UTC-08:00) 太平洋时间(美国和加拿大)", "(UTC-08:00) 下加利福尼亚州", "(UTC-08:00) 协调世界时-08", "(UTC-07:00) 拉巴斯、马扎特兰", "(UTC-07:00) 山地时间(美国和加拿大)", "(UTC-07:00) 亚利桑那", "(UTC-07:00) 育空", "(UTC-06:00) 复活节岛", "(UTC-06:00) 瓜达拉哈拉、墨西哥城、蒙特雷", "(UTC-06:00) 萨斯喀彻温", "(UTC-06:00) 中部时间(美国和加拿大)", "(UTC-06:00) 中美洲", "(UTC-05:00) 波哥大，利马，基多，里奥布朗库", "(UTC-05:00) 东部时间(美国和加拿大)", "(UTC-05:00) 哈瓦那", "(UTC-05:00) 海地", "(UTC-05:00) 切图马尔", "(UTC-05:00) 特克斯和凯科斯群岛", "(UTC-05:00) 印地安那州(东部)", "(UTC-04:00) 大西洋时间(加拿大)", "(UTC-04:00) 加拉立加斯", "(UTC-04:00) 库亚巴", "(UTC-04:00) 乔治敦，拉巴斯，马瑙斯，圣胡安", "(UTC-04:00) 圣地亚哥", "(UTC-04:00) 亚松森", "(UTC-03:30) 纽芬兰", "(UTC-03:00) 阿拉瓜伊纳", "(UTC-03:00) 巴西利亚", "(UTC-03:00) 布宜诺斯艾利斯", "(UTC-03:00) 卡宴，福塔雷萨", "(UTC-03:00) 蒙得维的亚", "(UTC-03:00) 蓬塔阿雷纳斯", "(UTC-03:00) 萨尔瓦多", "(UTC-03:00) 圣皮埃尔和密克隆群岛", "(UTC-02:00) 格陵兰", "(UTC-02:00) 协调世界时-02", "(UTC-01:00) 佛得角群岛", "(UTC-01:00) 亚速尔群岛", "(UTC) 协调世界时", "(UTC+00:00) 都柏林，爱丁堡，里斯本，伦敦", "(UTC+00:00) 蒙罗维亚，雷克雅未克", "(UTC+00:00) 圣多美", "(UTC+01:00) 卡萨布兰卡", "(UTC+01:00) 阿姆斯特丹，柏林，伯尔尼，罗马，斯德哥尔摩，维也纳", "(UTC+01:00) 贝尔格莱德，布拉迪斯拉发，布达佩斯，卢布尔雅那，布拉格", "(UTC+01:00) 布鲁塞尔，哥本哈根，马德里，巴黎", "(UTC+01:00) 萨拉热窝，斯科普里，华沙，萨格勒布", "(UTC+01:00) 中非西部", "(UTC+02:00) 贝鲁特", "(UTC+02:00) 的黎波里", "(UTC+02:00) 哈拉雷，比勒陀利亚", "(UTC+02:00) 赫尔辛基，基辅，里加，索非亚，塔林，维尔纽斯", "(UTC+02:00) 基希讷乌", "(UTC+02:00) 加里宁格勒", "(UTC+02:00) 加沙，希伯伦", "(UTC+02:00) 喀土穆", "(UTC+02:00) 开罗", "(UTC+02:00) 温得和克", "(UTC+02:00) 雅典，布加勒斯特", "(UTC+02:00) 耶路撒冷", "(UTC+02:00) 朱巴", "(UTC+03:00) 安曼", "(UTC+03:00) 巴格达", "(UTC+03:00) 大马士革", "(UTC+03:00) 伏尔加格勒", "(UTC+03:00) 科威特，利雅得", "(UTC+03:00) 明斯克", "(UTC+03:00) 莫斯科，圣彼得堡", "(UTC+03:00) 内罗毕", "(UTC+03:00) 伊斯坦布尔", "(UTC+03:30) 德黑兰", "(UTC+04:00) 阿布扎比，马斯喀特", "(UTC+04:00) 阿斯特拉罕，乌里扬诺夫斯克", "(UTC+04:00) 埃里温", "(UTC+04:00) 巴库", "(UTC+04:00) 第比利斯", "(UTC+04:00) 路易港", "(UTC+04:00) 萨拉托夫", "(UTC+04:00) 伊热夫斯克，萨马拉", "(UTC+04:30) 喀布尔", "(UTC+05:00) 阿什哈巴德，塔什干", "(UTC+05:00) 克孜洛尔达", "(UTC+05:00) 叶卡捷琳堡", "(UTC+05:00) 伊斯兰堡，卡拉奇", "(UTC+05:30) 钦奈，加尔各答，孟买，新德里", "(UTC+05:30) 斯里加亚渥登普拉", "(UTC+05:45) 加德满都", "(UTC+06:00) 阿斯塔纳", "(UTC+06:00) 达卡", "(UTC+06:00) 鄂木斯克", "(UTC+06:30) 仰光", "(UTC+07:00) 巴尔瑙尔，戈尔诺-阿尔泰斯克", "(UTC+07:00) 科布多", "(UTC+07:00) 克拉斯诺亚尔斯克", "(UTC+07:00) 曼谷，河内，雅加达", "(UTC+07:00) 托木斯克", "(UTC+07:00) 新西伯利亚", "(UTC+08:00) 北京，重庆，香港特别行政区，乌鲁木齐", "(UTC+08:00) 吉隆坡，新加坡", "(UTC+08:00) 珀斯", "(UTC+08:00) 台北", "(UTC+08:00) 乌兰巴托", "(UTC+08:00) 伊尔库茨克", "(UTC+08:45) 尤克拉", "(UTC+09:00) 赤塔市", "(UTC+09:00) 大阪，札幌，东京", "(UTC+09:00) 平壤", "(UTC+09:00) 首尔", "(UTC+09:00) 雅库茨克", "(UTC+09:30) 阿德莱德", "(UTC+09:30) 达尔文", "(UTC+10:00) 布里斯班", "(UTC+10:00) 符拉迪沃斯托克", "(UTC+10:00) 关岛，莫尔兹比港", "(UTC+10:00) 霍巴特", "(UTC+10:00) 堪培拉，墨尔本，悉尼", "(UTC+10:30) 豪勋爵岛", "(UTC+11:00) 布干维尔岛", "(UTC+11:00) 马加丹", "(UTC+11:00) 诺福克岛", "(UTC+11:00) 乔库尔达赫", "(UTC+11:00) 萨哈林", "(UTC+11:00) 所罗门群岛，新喀里多尼亚", "(UTC+12:00) 阿纳德尔，堪察加彼得罗巴甫洛夫斯克", "(UTC+12:00) 奥克兰，惠灵顿", "(UTC+12:00) 斐济", "(UTC+12:00) 协调世界时+12", "(UTC+12:45) 查塔姆群岛", "(UTC+13:00) 努库阿洛法", "(UTC+13:00) 萨摩亚群岛", "(UTC+13:00) 协调世界时+13", "(UTC+14:00) 圣诞岛"}
    Public TimeZone_TW() As String = {"(UTC-12:00) 國際日期變更線西", "(UTC-11:00) 協調世界時-11", "(UTC-10:00) 阿留申群島", "(UTC-10:00) 夏威夷", "(UTC-09:30) 馬克薩斯群島", "(UTC-09:00) 阿拉斯加", "(UTC-09:00) 協調世界時-09", "(UTC-08:00) 太平洋時間(美國和加拿大)", "(UTC-08:00) 下加利福尼亞州", "(UTC-08:00) 協調世界時-08", "(UTC-07:00) 拉巴斯、馬紮特蘭", "(UTC-07:00) 山地時間(美國和加拿大)", "(UTC-07:00) 亞利桑那", "(UTC-07:00) 育空", "(UTC-06:00) 複活節島", "(UTC-06:00) 瓜達拉哈拉、墨西哥城、蒙特雷", "(UTC-06:00) 薩斯喀徹溫", "(UTC-06:00) 中部時間(美國和加拿大)", "(UTC-06:00) 中美洲", "(UTC-05:00) 波哥大，利馬，基多，裡奧布朗庫", "(UTC-05:00) 東部時間(美國和加拿大)", "(UTC-05:00) 哈瓦那", "(UTC-05:00) 海地", "(UTC-05:00) 切圖馬爾", "(UTC-05:00) 特克斯和凱科斯群島", "(UTC-05:00) 印地安那州(東部)", "(UTC-04:00) 大西洋時間(加拿大)", "(UTC-04:00) 加拉立加斯", "(UTC-04:00) 庫亞巴", "(UTC-04:00) 喬治敦，拉巴斯，馬瑙斯，聖胡安", "(UTC-04:00) 聖地亞哥", "(UTC-04:00) 亞松森", "(UTC-03:30) 紐芬蘭", "(UTC-03:00) 阿拉瓜伊納", "(UTC-03:00) 巴西利亞", "(UTC-03:00) 布宜諾斯艾利斯", "(UTC-03:00) 卡宴，福塔雷薩", "(UTC-03:00) 蒙得維的亞", "(UTC-03:00) 蓬塔阿雷納斯", "(UTC-03:00) 薩爾瓦多", "(UTC-03:00) 聖皮埃爾和密克隆群島", "(UTC-02:00) 格陵蘭", "(UTC-02:00) 協調世界時-02", "(UTC-01:00) 佛得角群島", "(UTC-01:00) 亞速爾群島", "(UTC) 協調世界時", "(UTC+00:00) 都柏林，愛丁堡，裡斯本，倫敦", "(UTC+00:00) 蒙羅維亞，雷克雅未克", "(UTC+00:00) 聖多美", "(UTC+01:00) 卡薩布蘭卡", "(UTC+01:00) 阿姆斯特丹，柏林，伯爾尼，羅馬，斯德哥爾摩，維也納", "(UTC+01:00) 貝爾格萊德，布拉迪斯拉發，布達佩斯，盧布爾雅那，布拉格", "(UTC+01:00) 布魯塞爾，哥本哈根，馬德裡，巴黎", "(UTC+01:00) 薩拉熱窩，斯科普裡，華沙，薩格勒布", "(UTC+01:00) 中非西部", "(UTC+02:00) 貝魯特", "(UTC+02:00) 的黎波裡", "(UTC+02:00) 哈拉雷，比勒陀利亞", "(UTC+02:00) 赫爾辛基，基輔，裡加，索非亞，塔林，維爾紐斯", "(UTC+02:00) 基希訥烏", "(UTC+02:00) 加里寧格勒", "(UTC+02:00) 加沙，希伯倫", "(UTC+02:00) 喀土穆", "(UTC+02:00) 開羅", "(UTC+02:00) 溫得和克", "(UTC+02:00) 雅典，布加勒斯特", "(UTC+02:00) 耶路撒冷", "(UTC+02:00) 朱巴", "(UTC+03:00) 安曼", "(UTC+03:00) 巴格達", "(UTC+03:00) 大馬士革", "(UTC+03:00) 伏爾加格勒", "(UTC+03:00) 科威特，利雅得", "(UTC+03:00) 明斯克", "(UTC+03:00) 莫斯科，聖彼得堡", "(UTC+03:00) 內羅畢", "(UTC+03:00) 伊斯坦布爾", "(UTC+03:30) 德黑蘭", "(UTC+04:00) 阿布紮比，馬斯喀特", "(UTC+04:00) 阿斯特拉罕，烏裡揚諾夫斯克", "(UTC+04:00) 埃裡溫", "(UTC+04:00) 巴庫", "(UTC+04:00) 第比利斯", "(UTC+04:00) 路易港", "(UTC+04:00) 薩拉托夫", "(UTC+04:00) 伊熱夫斯克，薩馬拉", "(UTC+04:30) 喀布爾", "(UTC+05:00) 阿什哈巴德，塔什幹", "(UTC+05:00) 克孜洛爾達", "(UTC+05:00) 葉卡捷琳堡", "(UTC+05:00) 伊斯蘭堡，卡拉奇", "(UTC+05:30) 欽奈，加爾各答，孟買，新德裡", "(UTC+05:30) 斯裡加亞渥登普拉", "(UTC+05:45) 加德滿都", "(UTC+06:00) 阿斯塔納", "(UTC+06:00) 達卡", "(UTC+06:00) 鄂木斯克", "(UTC+06:30) 仰光", "(UTC+07:00) 巴爾瑙爾，戈爾諾-阿爾泰斯克", "(UTC+07:00) 科布多", "(UTC+07:00) 克拉斯諾亞爾斯克", "(UTC+07:00) 曼" & ChrW(&HFFFF) & "，河內，雅加達", "(UTC+07:00) 托木斯克", "(UTC+07:00) 新西伯利亞", "(UTC+08:00) 北京，重慶，香港特別行政區，烏魯木齊", "(UTC+08:00) 吉隆坡，新加坡", "(UTC+08:00) 珀斯", "(UTC+08:00) 臺北", "(UTC+08:00) 烏蘭巴托", "(UTC+08:00) 伊爾庫茨克", "(UTC+08:45) 尤克拉", "(UTC+09:00) 赤塔市", "(UTC+09:00) 大阪，劄幌，東京", "(UTC+09:00) 平壤", "(UTC+09:00) 首爾", "(UTC+09:00) 雅庫茨克", "(UTC+09:30) 阿德萊德", "(UTC+09:30) 達爾文", "(UTC+10:00) 布裡斯班", "(UTC+10:00) 符拉迪沃斯托克", "(UTC+10:00) 關島，莫爾茲比港", "(UTC+10:00) 霍巴特", "(UTC+10:00) 堪培拉，墨爾本，悉尼", "(UTC+10:30) 豪勳爵島", "(UTC+11:00) 布幹維爾島", "(UTC+11:00) 馬加丹", "(UTC+11:00) 諾福克島", "(UTC+11:00) 喬庫爾達赫", "(UTC+11:00) 薩哈林", "(UTC+11:00) 所羅門群島，新喀裡多尼亞", "(UTC+12:00) 阿納德爾，堪察加彼得羅巴甫洛夫斯克", "(UTC+12:00) 奧克蘭，惠靈頓", "(UTC+12:00) 斐濟", "(UTC+12:00) 協調世界時+12", "(UTC+12:45) 查塔姆群島", "(UTC+13:00) 努庫阿洛法", "(UTC+13:00) 薩摩亞群島", "(UTC+13:00) 協調世界時+13", "(UTC+14:00) 聖誕島"}
    Public TimeZone_E() As String = {"(UTC-12:00) International Date Line West", "(UTC-11:00) Coordinated Universal Time-11", "(UTC-10:00) Aleutian lslands", "(UTC-10:00) Hawaii", "(UTC-09:30) Marquesas lslands", "(UTC-09:00) Alaska", "(UTC-09:00) Coordinated Universal Time-09", "(UTC-08:00) Pacifc Time (Us & Canada)", "(UTC-08:00) Baja California", "(UTC-08:00) Coordinated Universal Time-08", "(UTC-07:00) La Paz, Mazatlan", "(UTC-07:00) Mountain Time (US & Canada)", "(UTC-07:00) Arizona", "(UTC-07:00) Yukon", "(UTC-06:00) Easter lsland", "(UTC-06:00) Guadalajara, Mexico City, Monterrey", "(UTC-06:00) Saskatchewan", "(UTC-06:00) Central Time (Us & Canada)", "(UTC-06:00) Central America", "(UTC-05:00) Bogota, Lima, Quito, Rio Branco", "(UTC-05:00) Eastern Time (Us & Canada)", "(UTC-05:00) Havana", "(UTC-05:00) Haiti", "(UTC-05:00) Chetumal", "(UTC-05:00) Turks and Caicos", "(UTC-05:00) Indiana (East)", "(UTC-04:00) Atlantic Time (Canada)", "(UTC-04:00) Caracas", "(UTC-04:00) Cuiaba", "(UTC-04:00) Georgetown, La Paz, Manaus, San Juan", "(UTC-04:00) Santiago", "(UTC-04:00) Asuncion", "(UTC-03:30) Newfoundland", "(UTC-03:00) Araguaina", "(UTC-03:00) Brasilia", "(UTC-03:00) City of Buenos Aires", "(UTC-03:00) Cayenne, Fortaleza", "(UTC-03:00) Montevideo", "(UTC-03:00) Punta Arenas", "(UTC-03:00) Salvador", "(UTC-03:00) Saint Pierre and Miquelon", "(UTC-02:00) Greenland", "(UTC-02:00) Coordinated Universal Time-02", "(UTC-01:00) Cabo Verde ls.", "(UTC-01:00) Azores", "(UTC) Coordinated Universal Time", "(UTC+00:00) Dublin, Edinburgh, Lisbon, London", "(UTC+00:00) Monrovia, Reykjavik", "(UTC+00:00) Sao Tome", "(UTC+01:00) Casablanca", "(UTC+01:00) Amsterdam, Berlin, Bern, Rome, Stockholm, Vienna", "(UTC+01:00) Belgrade, Bratislava, Budapest, Ljubljana, Prague", "(UTC+01:00) Brussels, Copenhagen, Madrid, Paris", "(UTC+01:00) Sarajevo, Skopje, Warsaw, Zagreb", "(UTC+01:00) West Central Africa", "(UTC+02:00) Beirut", "(UTC+02:00) Tripoli", "(UTC+02:00) Harare, Pretoria", "(UTC+02:00) Helsinki, Kyiv, Riga, Sofa, Tallinn, Vilnius", "(UTC+02:00) Chisinau", "(UTC+02:00) Kaliningrad", "(UTC+02:00) Gaza, Hebron", "(UTC+02:00) Khartoum", "(UTC+02:00) Cairo", "(UTC+02:00) Windhoek", "(UTC+02:00) Athens, Bucharest", "(UTC+02:00) Jerusalem", "(UTC+02:00) Juba", "(UTC+03:00) Amman", "(UTC+03:00) Baghdad", "(UTC+03:00) Damascus", "(UTC+03:00) Volgograd", "(UTC+03:00) Kuwait, Riyadh", "(UTC+03:00) Minsk", "(UTC+03:00) Moscow, St. Petersburg", "(UTC+03:00) Nairobi", "(UTC+03:00) lstanbul", "(UTC+03:30) Tehran", "(UTC+04:00) Abu Dhabi, Muscat", "(UTC+04:00) Astrakhan, Ulyanovsk", "(UTC+04:00) Yerevan", "(UTC+04:00) Baku", "(UTC+04:00) Tbilisi", "(UTC+04:00) Port Louis", "(UTC+04:00) Saratov", "(UTC+04:00) Izhevsk, Samara", "(UTC+04:30) Kabul", "(UTC+05:00) Ashgabat, Tashkent", "(UTC+05:00) Qyzylorda", "(UTC+05:00) Ekaterinburg", "(UTC+05:00) lslamabad, Karachi", "(UTC+05:30) Chennai, Kolkata, Mumbai, New Delhi", "(UTC+05:30) Sri Jayawardenepura", "(UTC+05:45) Kathmandu", "(UTC+06:00) Astana", "(UTC+06:00) Dhaka", "(UTC+06:00) Omsk", "(UTC+06:30) Yangon (Rangoon)", "(UTC+07:00) Barnaul, Gorno-Altaysk", "(UTC+07:00) Hovd", "(UTC+07:00) Krasnoyarsk", "(UTC+07:00) Bangkok, Hanoi, Jakarta", "(UTC+07:00) Tomsk", "(UTC+07:00) Novosibirsk", "(UTC+08:00) Bejing, Chongqing, Hong Kong, Urumqi", "(UTC+08:00) Kuala Lumpur, Singapore", "(UTC+08:00) Perth", "(UTC+08:00) Taipei", "(UTC+08:00) Ulaanbaatar", "(UTC+08:00) lrkutsk", "(UTC+08:45) Eucla", "(UTC+09:00) Chita", "(UTC+09:00) Osaka, Sapporo, Tokyo", "(UTC+09:00) Pyongyang", "(UTC+09:00) Seoul", "(UTC+09:00) Yakutsk", "(UTC+09:30) Adelaide", "(UTC+09:30) Darwin", "(UTC+10:00) Brisbane", "(UTC+10:00) Vadivostok", "(UTC+10:00) Guam, Port Moresby", "(UTC+10:00) Hobart", "(UTC+10:00) Canberra, Melbourne, Sydney", "(UTC+10:30) Lord Howe lsland", "(UTC+11:00) Bougainville lsland", "(UTC+11:00) Magadan", "(UTC+11:00) Norfolk lsland", "(UTC+11:00) Chokurdakh", "(UTC+11:00) Sakhalin", "(UTC+11:00) Solomon ls., New Caledonia", "(UTC+12:00) Anadyr, Petropavlovsk-Kamchatsky", "(UTC+12:00) Auckland, Wellington", "(UTC+12:00) Fiji", "(UTC+12:00) Coordinated Universal Time+12", "(UTC+12:45) Chatham lslands", "(UTC+13:00) Nuku'alofa", "(UTC+13:00) Samoa", "(UTC+13:00) Coordinated Universal Time+13", "(UTC+14:00) Kiritimati lsland"}
    ''' <summary>
    ''' Zone identifiers in tz-database form. Under its Etc naming rule the sign is inverted:
    ''' "Etc/GMT+12" at index 0 is UTC-12:00, matching label 0, and "Etc/GMT-12" pairs with the
    ''' UTC+12:00 label.
    ''' </summary>
    Public TimeZone() As String = {"Etc/GMT+12", "Etc/GMT+11", "America/Adak", "Pacific/Honolulu", "Pacific/Marquesas", "America/Anchorage", "Etc/GMT+9", "America/Los_Angeles", "America/Tijuana", "Etc/GMT+8", "America/Chihuahua", "America/Denver", "America/Phoenix", "GMT-07:00", "Pacific/Easter", "America/Mexico_City", "America/Regina", "America/Chicago", "America/Guatemala", "America/Bogota", "America/New_York", "America/Havana", "America/Port-au-Prince", "America/Cancun", "America/Grand_Turk", "America/Indianapolis", "America/Halifax", "America/Caracas", "America/Cuiaba", "America/La_Paz", "America/Santiago", "America/Asuncion", "America/St_Johns", "America/Araguaina", "America/Sao_Paulo", "America/Buenos_Aires", "America/Cayenne", "America/Montevideo", "America/Punta_Arenas", "America/Bahia", "America/Miquelon", "America/Godthab", "Etc/GMT+2", "Atlantic/Cape_Verde", "Atlantic/Azores", "Etc/GMT", "Europe/London", "Atlantic/Reykjavik", "GMT", "Africa/Casablanca", "Europe/Berlin", "Europe/Budapest", "Europe/Paris", "Europe/Warsaw", "Africa/Lagos", "Asia/Beirut", "Africa/Tripoli", "Africa/Johannesburg", "Europe/Kiev", "Europe/Chisinau", "Europe/Kaliningrad", "Asia/Hebron", "Africa/Khartoum", "Africa/Cairo", "Africa/Windhoek", "Europe/Bucharest", "Asia/Jerusalem", "GMT+02:00", "Asia/Amman", "Asia/Baghdad", "Asia/Damascus", "GMT+03:00", "Asia/Riyadh", "Europe/Minsk", "Europe/Moscow", "Africa/Nairobi", "Europe/Istanbul", "Asia/Tehran", "Asia/Dubai", "Europe/Astrakhan", "Asia/Yerevan", "Asia/Baku", "Asia/Tbilisi", "Indian/Mauritius", "Europe/Saratov", "Europe/Samara", "Asia/Kabul", "Asia/Tashkent", "GMT+05:00", "Asia/Yekaterinburg", "Asia/Karachi", "Asia/Calcutta", "Asia/Colombo", "Asia/Katmandu", "Asia/Urumqi", "Asia/Dhaka", "Asia/Omsk", "Asia/Rangoon", "Asia/Barnaul", "Asia/Hovd", "Asia/Krasnoyarsk", "Asia/Bangkok", "Asia/Tomsk", "Asia/Novosibirsk", "Asia/Shanghai", "Asia/Singapore", "Australia/Perth", "Asia/Taipei", "Asia/Ulaanbaatar", "Asia/Irkutsk", "Australia/Eucla", "Asia/Chita", "Asia/Tokyo", "Asia/Pyongyang", "Asia/Seoul", "Asia/Yakutsk", "Australia/Adelaide", "Australia/Darwin", "Australia/Brisbane", "Asia/Vladivostok", "Pacific/Port_Moresby", "Australia/Hobart", "Australia/Sydney", "Australia/Lord_Howe", "Pacific/Bougainville", "Asia/Magadan", "Pacific/Norfolk", "Asia/Srednekolymsk", "Asia/Sakhalin", "Pacific/Guadalcanal", "Asia/Kamchatka", "Pacific/Auckland", "Pacific/Fiji", "Etc/GMT-12", "Pacific/Chatham", "Pacific/Tongatapu", "Pacific/Apia", "Etc/GMT-13", "Pacific/Kiritimati"}


#Region "系统通讯-RS485/MODBUS信息--CP读取"
    ''' <summary>
    ''' Members are numbered 0 to 21 in declaration order, and InputTypesStr follows that order.
    ''' Names shared with OutputTypes carry different values here; INT16_AB is 6 here but 0 there.
    ''' Convert between the two enums by name, e.g. with Enum.Parse, rather than by numeric value.
    ''' </summary>
    Enum InputTypes
        UINT_BITS_AB
        UINT_BITS_BA
        INT8_A_AB
        INT8_B_AB
        UINT8_A_AB
        UINT8_B_AB
        INT16_AB
        INT16_BA
        UINT16_AB
        UINT16_BA
        INT32_ABCD
        INT32_DCBA
        INT32_BADC
        INT32_CDAB
        UINT32_ABCD
        UINT32_DCBA
        UINT32_BADC
        UINT32_CDAB
        FLOAT32_ABCD
        FLOAT32_DCBA
        FLOAT32_BADC
        FLOAT32_CDAB
    End Enum

    ''' <summary>
    ''' The explicit 0 on the first member equals the default, so the remaining members take 1 to 4
    ''' and OutputTypesStr has five entries.
    ''' </summary>
    Enum OutputTypes
        INT16_AB = 0
        UINT16_AB
        INT32_ABCD
        UINT32_ABCD
        FLOAT32_ABCD
    End Enum

    ''' <summary>
    ''' Number, NumberString and BitString are 0, 1 and 2, matching the positions in the
    ''' ComputationType label arrays above.
    ''' </summary>
    Enum ComputationType
        Number
        NumberString
        BitString
    End Enum

#End Region

End Module
