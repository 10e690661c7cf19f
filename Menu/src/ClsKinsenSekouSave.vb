''' <summary>
''' Serializable holder that pairs two caller-supplied DataTables, a master table and a line-info
''' table, with the moment the object was built. All three values are fixed in the constructor and
''' exposed only through read-only properties.
''' </summary>
<Serializable()> _
Public Class ClsKinsenSekouSave
    Private _SaveDate As Date
    Private _dtKinsenMaster As DataTable
    Private _dtKinsenLineInfo As DataTable

    ''' <summary>金線諸表差込データクラス</summary>
    Public Sub New(ByVal dtMaster As DataTable, ByVal dtLineInfo As DataTable)
        ' The timestamp is taken at construction, so SaveData reports when this object was
        ' created, not when the tables were filled.
        _SaveDate = Date.Now
        _dtKinsenMaster = dtMaster
        _dtKinsenLineInfo = dtLineInfo
    End Sub
    ''' <summary>データ保存日時</summary>
    ReadOnly Property SaveData() As Date
        Get
            SaveData = _SaveDate
        End Get
    End Property
    '''<summary>KinsenMasterテーブル</summary>
    ReadOnly Property DtKinsenMaster() As DataTable
        Get
            DtKinsenMaster = _dtKinsenMaster
        End Get
    End Property
    '''<summary>KinsenLineInfoテーブル</summary>
    ReadOnly Property DtKinsenLineInfo() As DataTable
        Get
            DtKinsenLineInfo = _dtKinsenLineInfo
        End Get
    End Property

End Class
