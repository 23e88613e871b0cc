''' <summary>
''' Loads one employee row from M_09_社員 into read-only properties: the joining date and the
''' working time that the grant rules of cls_有給管理 use. The values stay as last read until Read
''' finds a row again.
''' </summary>
Public Class cls_従業員

#Region "変数宣言"
    ''' <summary>
    ''' Runs the SELECT in Read; it receives its connection string through ConnectionString.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction
    Private m_Local As STRUCT_LOCAL

    ''' <summary>
    ''' These fields keep the values of the last Read that found a row.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int社員番号 As Integer
        Dim dte入社日 As Date
        Dim int週所定労働日数 As Integer
        Dim dec日所定労働時間 As Decimal
        Dim dec日所定労働分 As Decimal
    End Structure
#End Region

#Region "コンストラクター"
    Public Sub New()
        m_clsICF = New cls_PelnotraCommonFunction
    End Sub
#End Region

#Region "Property"
    ''' <summary>Connectionstring値</summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            ' Must be set, with 会社CD, before Read is called.
            m_clsICF.ConectionString = value
        End Set
    End Property
    ''' <summary>会社CD</summary>
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
    ''' <summary>社員番号（Read(0) で読む社員）</summary>
    Public WriteOnly Property 社員番号 As Integer
        Set(value As Integer)
            ' Used only when Read is called with 0 or with no argument.
            m_Local.int社員番号 = value
        End Set
    End Property
    ''' <summary>入社日（入社日付が日付でなければ既定の Date）</summary>
    Public ReadOnly Property 入社日 As Date
        Get
            Return m_Local.dte入社日
        End Get
    End Property
    Public ReadOnly Property 週所定労働日数 As Integer
        Get
            Return m_Local.int週所定労働日数
        End Get
    End Property
    Public ReadOnly Property 日所定労働時間 As Decimal
        Get
            Return m_Local.dec日所定労働時間
        End Get
    End Property
    Public ReadOnly Property 日所定労働分 As Decimal
        Get
            Return m_Local.dec日所定労働分
        End Get
    End Property
    ''' <summary>週の所定労働時間: 週所定労働日数 × 日所定労働時間（分は時間に換算）</summary>
    Public ReadOnly Property 週所定労働時間_合計 As Decimal
        Get
            ' Minutes are turned into hours before multiplying. Example: 5 days of 7 h 30 min give
            ' 5 × (7 + 30/60) = 37.5.
            Return m_Local.int週所定労働日数 * (m_Local.dec日所定労働時間 + m_Local.dec日所定労働分 / 60)
        End Get
    End Property
#End Region

#Region "読込処理"
    '--------------------------------------------------------------------
    '   読込・社員データを読み込む
    '
    '   引数
    '       int社員No           Integer          社員No（0 は社員番号プロパティの社員）
    '   戻り値                  boolean           true:データあり false:データ無し
    '--------------------------------------------------------------------
    Public Function Read(Optional int社員No As Integer = 0) As Boolean
        Read = False
        If int社員No = 0 Then
            int社員No = m_Local.int社員番号
        End If

        Dim strSql As String = "SELECT * FROM M_09_社員"
        ' Employees marked deleted are not found, so Read returns False for them.
        strSql &= " WHERE 会社CD=? AND 社員No=? AND 削除済FLG=0"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSql, "t_Tmp", m_Local.int会社CD, int社員No)
        If ds.Tables(0).Rows.Count > 0 Then
            Dim dRow As DataRow = ds.Tables(0).Rows(0)
            ' 入社日付 holds a yyyyMMdd number, and the format string inserts the slashes: 20240401
            ' becomes 2024/04/01. An empty field gives 0, whose formatted text IsDate rejects, so
            ' 入社日 falls back to the default Date.
            Dim str入社日 As String = Format(Val(dRow("入社日付").ToString), "0000/00/00")
            If IsDate(str入社日) Then
                m_Local.dte入社日 = CDate(str入社日)
            Else
                m_Local.dte入社日 = Nothing
            End If
            ' Val turns an empty or Null field into 0 before the value is stored.
            m_Local.int週所定労働日数 = Val(dRow("週所定労働日数").ToString)
            m_Local.dec日所定労働時間 = Val(dRow("日所定労働時間").ToString)
            m_Local.dec日所定労働分 = Val(dRow("日所定労働分").ToString)
            Read = True
        End If
        ' When no row is found, the fields keep their earlier values and Read returns False.
        ds.Dispose()
        ds = Nothing
    End Function
#End Region

End Class
