Module mod2
    ''' <summary>
    ''' A constant fixed at False, so any code branching on it is resolved at compile time.
    ''' </summary>
    Public Const TRIAL_PERIOD As Boolean = False
    '*****************************************
    '**データベース名・テーブル・カラム名定義**
    '*****************************************
    Private Const PLCDATA_DIR As String = "C:/PLCData/"
    ''' <summary>
    ''' Module-level caches passed to GetDtFromMdb by the two import routines; callers outside the
    ''' module see them only through the copying properties.
    ''' </summary>
    Private _dtPowerLineData As New DataTable
    Private _dtWireData As New DataTable
#Region "PowerLine列名定義"
    Private Const PLINE_MDBNAME As String = "PowerLine.mdb"
    ''' <summary>
    ''' These names match the columns selected in ImportsDtPoweLineData, so other code can index the
    ''' resulting table without repeating the strings.
    ''' </summary>
    Public Const PL_CN_KEY As String = "Key"
    Public Const PL_CN_NO As String = "No"
    Public Const PL_CN_SYUBETSU As String = "種別"
    Public Const PL_CN_SIZE As String = "サイズ"
    Public Const PL_CN_DANSEIKEISUU As String = "弾性係数"
    Public Const PL_CN_SENBOUTYOUKEISUU As String = "線膨張係数"
    Public Const PL_CN_GOUKEIDANMENSEKI As String = "合計断面積"
    Public Const PL_CN_CHOKKEI As String = "直径"
    Public Const PL_CN_JYUURYOU As String = "重量"
    Public Const PL_CN_CHORYOKU_SI As String = "張力_SI"
    Public Const PL_CN_CHORYOKU_CGS As String = "張力_CGS"
#End Region

#Region "Wire列名定義"
    Private Const WIRE_MDBNAME As String = "Wire.mdb"
    ''' <summary>
    ''' These names match the columns selected in ImportsDtWireData.
    ''' </summary>
    Public Const WIRE_CN_KEY As String = "Key"
    Public Const WIRE_CN_NO As String = "No"
    Public Const WIRE_CN_SYUBETSU As String = "種別"
    Public Const WIRE_CN_SENSYU As String = "線種"
    Public Const WIRE_CN_KEI As String = "径"
    Public Const WIRE_CN_JYOUSOUSOSENKEI As String = "上層素線径"
    Public Const WIRE_CN_KEISANDANMENSEKI As String = "計算断面積"
    Public Const WIRE_CN_SETSUDANKAJYUU_SI As String = "切断荷重_SI"
    Public Const WIRE_CN_SETSUDANKAJYUU_CGS As String = "切断荷重_CGS"
    Public Const WIRE_CN_TANIJYUURYOU As String = "単位重量"
#End Region

#Region "鉄塔線系諸表 列名定義"
    Public Const ENSEN_MDBNAME As String = "EnsenSekou.mdb"
    ' LineNameテーブルフィールド定義
    Public Const ENSEN_LINENAME As String = "LineName"
    Public Const ENSEN_CONTROLCODE As String = "ControlCode"
    Public Const ENSEN_KEY As String = "Key"

    ''' <summary>
    ''' Several constants share the same text, e.g. ENSEN1_CN_NO and ENSEN2_CN_NO are both "No", so
    ''' changing one constant does not change the other.
    ''' </summary>
    Public Const ENSEN1_CN_NO As String = "No"
    Public Const ENSEN1_CN_TNO As String = "鉄塔番号"
    Public Const ENSEN1_CN_L1 As String = "L1(ｍ)"
    Public Const ENSEN1_CN_L2 As String = "L2(ｍ)"
    Public Const ENSEN1_CN_L3 As String = "L3(ｍ)"
    ''' <summary>
    ''' θ is held in two columns, one for degrees (°) and one for minutes (’).
    ''' </summary>
    Public Const ENSEN1_CN_SHITA1 As String = "θ(°)"
    Public Const ENSEN1_CN_SHITA2 As String = "θ(’)"
    Public Const ENSEN2_CN_NO As String = "No"
    Public Const ENSEN2_CN_NONO As String = "鉄塔～鉄塔"
    Public Const ENSEN2_CN_H As String = "H(ｍ)"
    Public Const ENSEN2_CN_S As String = "S(ｍ)"
    Public Const ENSEN2_CN_A As String = "a(ｍ)"
    Public Const ENSEN2_CN_B As String = "b(ｍ)"


#End Region
#Region "金線諸表 列名定義"
    Public Const KINSEN_MDBNAME As String = "KinsenSekou.mdb"
    ' LineNameテーブルフィールド定義
    Public Const KINSEN_LINENAME As String = "LineName"
    Public Const KINSEN_CONTROLCODE As String = "ControlCode"
    Public Const KINSEN_KEY As String = "Key"

    Public Const KINSEN1_CN_NO As String = "No"
    Public Const KINSEN1_CN_TNO As String = "鉄塔番号"
    Public Const KINSEN1_CN_L1 As String = "L1(ｍ)"
    Public Const KINSEN1_CN_L2 As String = "L2(ｍ)"
    Public Const KINSEN1_CN_L3 As String = "L3(ｍ)"
    Public Const KINSEN1_CN_L4 As String = "L4(ｍ)"
    Public Const KINSEN1_CN_L5 As String = "L5(ｍ)"
    Public Const KINSEN1_CN_L6 As String = "L6(ｍ)"
    Public Const KINSEN1_CN_L7 As String = "L7(ｍ)"
    Public Const KINSEN1_CN_HENSHIN As String = "e(ｍ)"
    Public Const KINSEN1_CN_B1 As String = "B1(ｍ)"
    Public Const KINSEN1_CN_B2 As String = "B2(ｍ)"
    Public Const KINSEN1_CN_B3 As String = "B3(ｍ)"
    Public Const KINSEN1_CN_GAISHI As String = "＊"
    Public Const KINSEN1_CN_CURVE As String = "＃"
    Public Const KINSEN1_CN_SHITA1 As String = "θ(°)"
    Public Const KINSEN1_CN_SHITA2 As String = "θ(’)"
    Public Const KINSEN1_CN_I1 As String = "I1(kg)"
    Public Const KINSEN1_CN_I2 As String = "I2(kg)"
    Public Const KINSEN2_CN_NONO As String = "鉄塔～鉄塔"
    Public Const KINSEN2_CN_H As String = "H(ｍ)"
    Public Const KINSEN2_CN_S As String = "S(ｍ)"
#End Region
    ''' <summary>PLデータを取り込み(privateメモリにも保持）</summary>
    Public Sub ImportsDtPoweLineData()
        ' --- データ取得・表示 ---
        Dim strSql As String = ""
        'データを取得
        strSql = "SELECT "
        ' No is wrapped in brackets because it is a reserved word in Jet SQL; the other column
        ' names are used bare.
        strSql += "Key, [No], 種別, サイズ, 弾性係数, 線膨張係数, "
        strSql += "合計断面積, 直径, 重量, 張力_SI, 張力_CGS"
        ' ORDER BY [No] makes the cached table come back sorted by No.
        strSql += " FROM PowerLineData ORDER BY [No]"
        ' _CnPowerLineName is built from PLMdbPath, so this query runs against
        ' C:/PLCData/PowerLine.mdb.
        GetDtFromMdb(_CnPowerLineName, _dtPowerLineData, strSql)
    End Sub

    ''' <summary>Wireデータを取込み(privateメモリに保持)</summary>
    Public Sub ImportsDtWireData()
        ' --- データ取得・表示 ---
        Dim strSql As String = ""
        '線データを取得
        strSql = "SELECT "
        strSql += "Key, [No], 種別, 線種, 径, 上層素線径, "
        strSql += "計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量"
        strSql += " FROM WireData ORDER BY [No]"
        ' _CnWireName is built from WireMdbPath, so this query runs against C:/PLCData/Wire.mdb.
        GetDtFromMdb(_CnWireName, _dtWireData, strSql)
    End Sub
#Region "鉄塔線系諸表 Data"
    ''' <summary>
    ''' The Main and Sub tables are handed out as copies by DtEnsenSekouDataMain and
    ''' DtEnsenSekouDataSub below.
    ''' </summary>
    Private _dtEnsenSekouDataMaster As New DataTable
    Private _dtEnsenSekouDataMain As New DataTable
    Private _dtEnsenSekouDataSub As New DataTable
#End Region
#Region "外部から読込用プロパティ"
    Public ReadOnly Property DtPowerLineData() As DataTable
        Get
            ' Copy duplicates both schema and rows, so each read builds a new table and a caller's
            ' edits never reach the cache; reading this in a loop repeats that cost.
            Return _dtPowerLineData.Copy
        End Get
    End Property
#End Region
    Public ReadOnly Property DtWireData() As DataTable
        Get
            Return _dtWireData.Copy
        End Get
    End Property
    Public ReadOnly Property DtEnsenSekouDataMain() As DataTable
        Get
            Return _dtEnsenSekouDataMain.Copy
        End Get
    End Property
    Public ReadOnly Property DtEnsenSekouDataSub() As DataTable
        Get
            Return _dtEnsenSekouDataSub.Copy
        End Get
    End Property
    ''' <summary>
    ''' The folder string already ends with a slash, so file names are appended to it with no
    ''' separator.
    ''' </summary>
    Public ReadOnly Property PLCDataDirPath() As String
        Get
            Return PLCDATA_DIR
        End Get
    End Property
    Public ReadOnly Property PLMdbPath() As String
        Get
            Return PLCDATA_DIR & PLINE_MDBNAME
        End Get
    End Property

    Public ReadOnly Property PLMdbName() As String
        Get
            Return PLINE_MDBNAME
        End Get
    End Property

    Public ReadOnly Property WireMdbPath() As String
        Get
            Return PLCDATA_DIR & WIRE_MDBNAME
        End Get
    End Property
    Public ReadOnly Property WireMdbName() As String
        Get
            Return WIRE_MDBNAME
        End Get
    End Property

    Public ReadOnly Property EnsenSekouMdbPath() As String
        Get
            Return PLCDATA_DIR & ENSEN_MDBNAME
        End Get
    End Property

    Public ReadOnly Property EnsenMdbName() As String
        Get
            Return ENSEN_MDBNAME
        End Get
    End Property

    Public ReadOnly Property KinsenSekouMdbPath() As String
        Get
            Return PLCDATA_DIR & KINSEN_MDBNAME
        End Get
    End Property

    Public ReadOnly Property KinsenMdbName() As String
        Get
            Return KINSEN_MDBNAME
        End Get
    End Property

    ''' <summary>
    ''' These ReadOnly fields are set once when the module initialises, from properties that only
    ''' join constants, so they stay the same for the whole run; e.g. _CnWireName ends with Data
    ''' Source=C:/PLCData/Wire.mdb.
    ''' </summary>
    Public ReadOnly _CnWireName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + WireMdbPath
    Public ReadOnly _CnPowerLineName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + PLMdbPath
    Public ReadOnly _CnEnsenSekouName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + EnsenSekouMdbPath
    Public ReadOnly _CnKinsenSekouName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + KinsenSekouMdbPath


End Module
