' Loads one company's settings from M_01_会社 into private fields and exposes them through read-only
' properties, plus two calculations that depend on the loaded values. Callers set
' ConnectionString, then either set 会社CD or pass a code to Read, and the properties reflect that
' company only after Read returns True. Read keeps the whole result set in m_Local.ds so that ITEM
' can return any column by name, while the typed properties return values copied out of the first
' row. Get_所定労働時間値 and Cacl_日数計算マイナス both work from those copied fields, so calling them before
' Read uses default zeros.
Imports System.Data

Public Class cls_YKU会社
    Public Const CN_RESET_PASS1 As String = "clear"
    Public Const CN_RESET_PASS2 As String = "reset"
    Public Const CN_RESET_PASS3 As String = "000000"
    Public Const CN_RESET_PASS4 As String = "toudaimotokurasi"


    Public Enum EN_付与タイミング As Integer
        e入社日基準 = 1
        e初年度基準 = 2
        e翌年度基準 = 3

    End Enum
    Public Enum EN_支払者区分CD As Integer
        e法人 = 0
        e個人 = 1
    End Enum
    Public Enum EN_有給取得方法 As Integer
        e本年から = 1
        e繰越から = 2
    End Enum
    Public Enum EN_給与入力状態CD As Integer
        e未入力 = 0
        e入力中 = 1
        e入力済 = 2
    End Enum
    Enum EN_計算率種別 As Integer
        kenkouhoken = 0
        syotokuzei = 1
        kouseinenkin = 2
        koyohoken = 3
    End Enum

#Region "変数宣言"
    Private m_clsICF As cls_PelnotraCommonFunction
    Private m_Local As STRUCT_LOCAL

    ''' <summary>
    ''' Read fills these fields only when it finds a row, so a later Read that finds nothing leaves
    ''' the previous company's values in place, even though ds is replaced by the empty result.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim str会社名 As String
        Dim str会社カナ名 As String
        Dim str郵便番号 As String
        Dim str住所 As String
        Dim str住所カナ As String
        Dim str代表者名 As String
        Dim str連絡者名 As String
        Dim strTEL As String
        Dim int有給取得方法 As EN_有給取得方法
        Dim bln有給付与方法_1日 As Boolean
        Dim bln有給付与方法_半日 As Boolean
        Dim bln有給付与方法_時間 As Boolean
        Dim int有給付与タイミングCD As EN_付与タイミング
        Dim int有給一斉付与年月 As Integer
        Dim dec所定労働時間 As Decimal
        Dim dec所定労働分 As Decimal

        Dim blnPass As Boolean
        Dim strPassWord As String
        Dim bln自動BKUP As Boolean
        Dim strBKUP_Foleder1 As String
        Dim strBKUP_Foleder2 As String
        Dim strBKUP_Foleder3 As String
        Dim int支払者区分CD As EN_支払者区分CD

        Dim str法人番号 As String
        Dim int支払者CD As Integer
        Dim int登録日 As Integer
        Dim int更新日 As Integer
        Dim int更新時間 As Integer
        Dim str従業員有給取得状況一覧_備考 As String
        ''' <summary>
        ''' Result of the last Read; Nothing until Read has run.
        ''' </summary>
        Dim ds As DataSet
    End Structure
#End Region

#Region "コンストラクター"
    Public Sub New()
        m_clsICF = New cls_PelnotraCommonFunction
    End Sub
#End Region

#Region "Property"

    ''' <summary>Connectionstring値</summary>
    Friend WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value

            ' Forwarded to m_clsICF, which runs Read's queries, so it must be set before Read.
            m_clsICF.ConectionString = Value
        End Set
    End Property
    ''' <summary>会社CD</summary>
    Friend WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            ' Read uses this value when it is called without a code or with 0.
            m_Local.int会社CD = value
        End Set
    End Property
    ''' <summary>会社名</summary>
    Friend ReadOnly Property 会社名 As String
        Get
            Return m_Local.str会社名
        End Get
    End Property
    ''' <summary>住所</summary>
    Friend ReadOnly Property 住所 As String
        Get
            Return m_Local.str住所
        End Get
    End Property

    ''' <summary>代表者名</summary>
    Friend ReadOnly Property 代表者名 As String
        Get
            Return m_Local.str代表者名
        End Get
    End Property
    ''' <summary>TEL</summary>
    Friend ReadOnly Property TEL As String
        Get
            Return m_Local.strTEL
        End Get
    End Property
    Friend ReadOnly Property 有給取得方法 As EN_有給取得方法
        Get
            Return m_Local.int有給取得方法

        End Get
    End Property
    Friend ReadOnly Property 有給付与タイミング As EN_付与タイミング
        Get
            Return m_Local.int有給付与タイミングCD
        End Get
    End Property
    Friend ReadOnly Property 有給一斉付与年月 As Integer
        Get
            Return m_Local.int有給一斉付与年月
        End Get
    End Property
    ''' <summary>
    ''' Returns any column of the first row from the last Read, looked up by name. With no row it
    ''' returns an empty string. Before any Read, ds is Nothing and this throws, and an unknown
    ''' column name throws from the DataRow indexer.
    ''' </summary>
    Friend ReadOnly Property ITEM(strITEM As String) As String
        Get
            If m_Local.ds.Tables(0).Rows.Count > 0 Then
                Return m_Local.ds.Tables(0).Rows(0)(strITEM).ToString()

            End If
            Return ""
        End Get
    End Property
    Friend ReadOnly Property Pass管理 As Boolean
        Get
            Return m_Local.blnPass
        End Get
    End Property
    Friend ReadOnly Property PassWord As String
        Get
            Return m_Local.strPassWord
        End Get
    End Property
    Friend ReadOnly Property 自動BKUP As Boolean
        Get
            Return m_Local.bln自動BKUP
        End Get
    End Property
    Friend ReadOnly Property BKUP_Folder1 As String
        Get
            Return m_Local.strBKUP_Foleder1
        End Get
    End Property
    Friend ReadOnly Property BKUP_Folder2 As String
        Get
            Return m_Local.strBKUP_Foleder2
        End Get
    End Property
    Friend ReadOnly Property BKUP_Folder3 As String
        Get
            Return m_Local.strBKUP_Foleder3
        End Get
    End Property
    Friend ReadOnly Property 支払者区分CD As EN_支払者区分CD
        Get
            Return m_Local.int支払者区分CD
        End Get
    End Property
    Friend ReadOnly Property 法人番号 As String
        Get
            Return m_Local.str法人番号
        End Get
    End Property
    Friend ReadOnly Property 支払者社員CD As Integer
        Get
            Return m_Local.int支払者CD
        End Get
    End Property
    Friend ReadOnly Property 有給付与_1日 As Boolean
        Get
            Return m_Local.bln有給付与方法_1日
        End Get
    End Property
    Friend ReadOnly Property 有給付与_半日 As Boolean
        Get
            Return m_Local.bln有給付与方法_半日
        End Get
    End Property
    Friend ReadOnly Property 有給付与_時間 As Boolean
        Get
            Return m_Local.bln有給付与方法_時間
        End Get
    End Property
    Friend ReadOnly Property 所定労働時間 As Decimal
        Get
            Return m_Local.dec所定労働時間
        End Get
    End Property
    Friend ReadOnly Property 所定労働分 As Decimal
        Get
            Return m_Local.dec所定労働分
        End Get
    End Property
    Friend ReadOnly Property 登録日 As Integer
        Get
            Return m_Local.int登録日
        End Get
    End Property
    Friend ReadOnly Property 更新日 As Integer
        Get
            Return m_Local.int更新日
        End Get
    End Property
    Friend ReadOnly Property 従業員有給取得状況一覧_備考 As String
        Get
            Return m_Local.str従業員有給取得状況一覧_備考
        End Get
    End Property
    Friend ReadOnly Property 更新時間 As Integer
        Get
            Return m_Local.int更新時間
        End Get
    End Property
#End Region


    Public Enum EN_起動MODE As Integer
        通常版 = 0
        期限間近版 = 1
        期限切版 = 2
        不正 = 3
        eDEMO = 4
    End Enum
#Region "読込処理"
    '--------------------------------------------------------------------
    '   読込・基礎情報データを読み込む
    '   
    '   内容：
    '       M_01_会社からデータを取得する
    '
    '
    '   引数
    '       int会社CD           Integer          会社CD
    '   戻り値                  boolean           true:データあり false:データ無し
    '--------------------------------------------------------------------
    Public Function Read(Optional int会社CD As Integer = 0) As Boolean
        Dim strSql As String = String.Empty
        Read = False

        ' A code of 0 means the stored 会社CD is used; passing a code does not change the stored
        ' value.
        If int会社CD = 0 Then
            int会社CD = m_Local.int会社CD
        End If
        ' Before reading, every company row whose PASS equals this fixed literal has password
        ' management turned off and PASS cleared, not just the row about to be read; any error
        ' from this update is ignored.
        strSql = "UPDATE M_01_会社 SET PASS管理FLG=0,PASS='' WHERE "
        strSql = strSql & "PASS='nnnnnnnnnwnnnnnnnnnwnnnnnnnnnw'"
        Try
            m_clsICF.ExecQuery(strSql)
        Catch ex As Exception
        End Try

        strSql = "SELECT *"
        strSql = strSql & " FROM M_01_会社"
        strSql = strSql & " WHERE "
        strSql = strSql & " 会社CD=" & int会社CD
        ' Deleted companies are excluded, so reading a deleted code returns False.
        strSql = strSql & " AND 削除済FLG= 0"
        m_Local.ds = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        Dim ARS = String.Empty
        With m_Local.ds.Tables(0)
            If .Rows.Count > 0 Then
                Dim dRow As DataRow = .Rows(0)
                m_Local.str会社名 = dRow("会社名称").ToString()
                m_Local.str代表者名 = dRow("代表者名").ToString()
                m_Local.str郵便番号 = dRow("郵便番号").ToString()
                m_Local.str住所 = dRow("住所").ToString()
                m_Local.strTEL = dRow("TEL").ToString()
                m_Local.int有給取得方法 = CInt(m_clsICF.ValEx(dRow("有給取得条件CD").ToString()))
                ' Each of the three grant-method flags is True only when its column's numeric
                ' value is exactly 1; empty text gives Val 0 and therefore False.
                If Val(dRow("有給付与方法_1日").ToString()) = 1 Then
                    m_Local.bln有給付与方法_1日 = True
                Else
                    m_Local.bln有給付与方法_1日 = False
                End If
                If Val(dRow("有給付与方法_半日").ToString()) = 1 Then
                    m_Local.bln有給付与方法_半日 = True
                Else
                    m_Local.bln有給付与方法_半日 = False
                End If
                If Val(dRow("有給付与方法_時間").ToString()) = 1 Then
                    m_Local.bln有給付与方法_時間 = True
                Else
                    m_Local.bln有給付与方法_時間 = False
                End If


                ' Val returns a Double that is narrowed here to the enum and to Integer, so an
                ' empty column becomes 0, which is not one of the EN_付与タイミング members.
                m_Local.int有給付与タイミングCD = Val(dRow("有給付与条件CD").ToString())
                ' 有給一斉付与年月 is filled from the column 有給一斉付与日.
                m_Local.int有給一斉付与年月 = Val(dRow("有給一斉付与日").ToString())
                ' Hours and minutes are kept separately; Get_所定労働時間値 combines them.
                m_Local.dec所定労働時間 = Val(dRow("所定労働時間").ToString())
                m_Local.dec所定労働分 = Val(dRow("所定労働分").ToString())
                ' Password management is on only when PASS管理FLG evaluates to 1.
                If m_clsICF.ValEx(.Rows(0)("PASS管理FLG").ToString) = 1 Then
                    m_Local.blnPass = True
                Else
                    m_Local.blnPass = False
                End If

                ' The PASS text is kept exactly as stored.
                m_Local.strPassWord = .Rows(0)("PASS").ToString()
                If m_clsICF.ValEx(dRow("自動BKUP区分CD").ToString()) = 1 Then
                    m_Local.bln自動BKUP = True
                Else
                    m_Local.bln自動BKUP = False
                End If

                m_Local.strBKUP_Foleder1 = dRow("BKUP_Folder1").ToString()
                m_Local.strBKUP_Foleder2 = dRow("BKUP_Folder2").ToString()
                m_Local.strBKUP_Foleder3 = dRow("BKUP_Folder3").ToString()

                ' Empty numeric columns become 0 through Val.
                m_Local.int支払者区分CD = Val(dRow("支払者区分CD").ToString() & "")
                m_Local.str法人番号 = dRow("法人番号").ToString & ""
                m_Local.int支払者CD = Val(dRow("支払者CD").ToString & "")
                m_Local.int登録日 = Val(dRow("登録日").ToString & "")
                m_Local.int更新日 = Val(dRow("更新日").ToString & "")
                m_Local.int更新時間 = Val(dRow("更新時間").ToString & "")
                m_Local.str従業員有給取得状況一覧_備考 = dRow("従業員有給取得状況一覧_備考").ToString
                ' Set only after every field has been copied; when no row is found, Read stays
                ' False.
                Read = True
            End If
        End With


    End Function
    ''' <summary>
    ''' Returns the prescribed working time as decimal hours: 7 hours and 30 minutes give 7 + 30/60
    ''' = 7.5, and 8 and 45 give 8.75; minutes of 0 or below are ignored.
    ''' </summary>
    Public Function Get_所定労働時間値() As Decimal
        Get_所定労働時間値 = m_Local.dec所定労働時間
        If m_Local.dec所定労働分 > 0 Then
            Get_所定労働時間値 = Get_所定労働時間値 + m_Local.dec所定労働分 / 60

        End If

    End Function
    '--------------------------------------------------------------------
    '   計算・消化日数を前年日数と本年日数から差し引く
    '   
    '   内容：
    '       有給取得方法に従い、本年または前年の日数から先に差し引く
    '
    '   引数
    '       dec前年日数             Decimal           前年日数（ByRef）
    '       dec本年日数             Decimal           本年日数（ByRef）
    '       dec消化日数             Decimal           消化日数
    '--------------------------------------------------------------------
    Public Sub Cacl_日数計算マイナス(ByRef dec前年日数 As Decimal, ByRef dec本年日数 As Decimal, dec消化日数 As Decimal)


        ' With e本年から the days come out of the current year first and any shortfall out of the
        ' previous year, e.g. 前年 5, 本年 3, 消化 4 gives 本年 -1, then 前年 4 and 本年 0.
        If m_Local.int有給取得方法 = cls_YKU会社.EN_有給取得方法.e本年から Then
            dec本年日数 = dec本年日数 - dec消化日数
            If dec本年日数 < 0 Then
                ' If both pools run out, the remaining shortfall stays as a negative 前年: 前年 1, 本年
                ' 1, 消化 3 ends as 前年 -1 and 本年 0.
                dec前年日数 = dec前年日数 - Math.Abs(dec本年日数)
                dec本年日数 = 0
            End If
        Else
            ' Every other value, including 0 before Read, takes from the previous year first: 前年
            ' 5, 本年 10, 消化 7 gives 前年 -2, then 本年 8 and 前年 0; here a total shortfall ends as a
            ' negative 本年.
            dec前年日数 = dec前年日数 - dec消化日数
            If dec前年日数 < 0 Then
                dec本年日数 = dec本年日数 - Math.Abs(dec前年日数)
                dec前年日数 = 0
            End If
        End If

    End Sub
#End Region

#Region "Method"


#End Region
End Class
