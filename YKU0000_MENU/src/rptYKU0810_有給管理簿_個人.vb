Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document

Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " 構造体定義 "
    ''' <summary>
    ''' The properties fill this before Run. int行 counts Detail rows as they format.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim dteシステム日付 As DateTime
        Dim str選択社員 As String
        Dim int行 As Integer
    End Structure
#End Region

#Region " プロパティ "
    ''' <summary>
    ''' The string is passed to all three helpers, so it must be set before Run, because ReportStart
    ''' queries through them.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
            m_clsCMP.ConnectionString = Value
            m_cls有給.ConnectionString = Value
        End Set
    End Property
    ''' <summary>
    ''' m_cls有給 needs both 会社CD and ConnectionString for Get_有給管理簿DATA.
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
            m_clsCMP.会社CD = Value
            m_cls有給.会社CD = Value
        End Set
    End Property
    ''' <summary>
    ''' 印刷する社員No（frmYKU0009 の 選択_社員No："3;15;27"）
    ''' </summary>
    Public WriteOnly Property 選択社員() As String
        Set(ByVal Value As String)
            m_Local.str選択社員 = Value
        End Set
    End Property
    ''' <summary>
    ''' システム日付（年度内なら、この日の残を今年度残日数とする）
    ''' </summary>
    Public Property システム日付() As DateTime
        Get
            システム日付 = m_Local.dteシステム日付
        End Get
        Set(ByVal value As DateTime)
            m_Local.dteシステム日付 = value
        End Set
    End Property
    ''' <summary>
    ''' データの有無を取得する
    ''' [ReadOnly]
    ''' </summary>
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            NoPrintData = m_NoPrintData
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The report raises NoData when the data source has no rows. The flag is read back through
    ''' NoPrintData after Run.
    ''' </summary>
    Private Sub rptYKU0810_有給管理簿_個人_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        m_NoPrintData = True
    End Sub

    ''' <summary>
    ''' 報告書の開始時処理：1社員1行（1頁）のデータを作る
    ''' </summary>
    Private Sub rptYKU0810_有給管理簿_個人_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        txt_印刷日.Text = Now.ToString("yyyy年MM月dd日(ddd)")
        '印字幅 10.66" を横置き 11" に収める
        With Me.PageSettings.Margins
            .Left = 0.15!
            .Right = 0.15!
            .Top = 0.5!
            .Bottom = 0.5!
        End With
        ' Resetting the counter lets a repeated Run start from the first row again.
        m_Local.int行 = 0
        Me.DataSource = Get_有給管理簿DATA(m_clsICF, m_cls有給, m_Local.int会社CD, m_Local.str選択社員, m_Local.dteシステム日付)
    End Sub

    ''' <summary>
    ''' 社員ごとに改ページ（最後の社員の後は改ページしない）
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If m_NoPrintData = True Then Return
        m_Local.int行 += 1
        ' Each row is one employee. For example, with 3 rows the break shows after rows 1 and 2
        ' but not after row 3.
        PageBreak1.Visible = (m_Local.int行 < CType(Me.DataSource, DataTable).Rows.Count)
    End Sub

End Class
