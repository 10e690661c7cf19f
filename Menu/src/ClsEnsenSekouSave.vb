''' <summary>
''' Serializable holder that pairs two caller-supplied DataTables, a master table and a line-info
''' table, with the moment the object was built. All three values are fixed in the constructor and
''' exposed only through read-only properties.
''' </summary>
<Serializable()> _
Public Class ClsEnsenSekouSave
    Private _SaveDate As Date
    Private _dtEnsenMaster As DataTable
    Private _dtEnsenLineInfo As DataTable

    ''' <summary>選線諸表差込データクラス</summary>
    Public Sub New(ByVal dtMaster As DataTable, ByVal dtLineInfo As DataTable)
        ' The timestamp is taken at construction, so SaveData reports when this object was
        ' created, not when the tables were filled.
        _SaveDate = Date.Now
        _dtEnsenMaster = dtMaster
        _dtEnsenLineInfo = dtLineInfo
    End Sub
    ''' <summary>データ保存日時</summary>
    ReadOnly Property SaveData() As Date
        Get
            SaveData = _SaveDate
        End Get
    End Property
    '''<summary>EnsenMasterテーブル</summary>
    ReadOnly Property DtEnsenMaster() As DataTable
        Get
            DtEnsenMaster = _dtEnsenMaster
        End Get
    End Property
    '''<summary>EnsenLineInfoテーブル</summary>
    ReadOnly Property DtEnsenLineInfo() As DataTable
        Get
            DtEnsenLineInfo = _dtEnsenLineInfo
        End Get
    End Property

End Class
