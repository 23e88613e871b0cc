Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports AR2016 = AS_ActiveReports2016

Partial Public Class rptYKU0811_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    ' 帳票インスタンス
    Private m_Local As STRUCT_LOCAL
    ' データあるか
    Private m_NoPrintData As Boolean

    'ICC関数群
    Private m_clsICF As cls_PelnotraCommonFunction
    ''' <summary>
    ''' Both fields start as Nothing. Any member that uses them must run after an instance is
    ''' assigned, or it throws a NullReferenceException.
    ''' </summary>
    Private m_clsCMP As cls_YKU会社
    ''' <summary>
    ''' m_cls有給 is passed to Get_有給管理簿DATA, which sets its 社員No for each employee.
    ''' </summary>
    Private m_cls有給 As cls_有給管理
    ' 社員ごとの改ページ（Detail の12ヶ月目の後）
    Private m_PageBreak As PageBreak

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim dteシステム日付 As DateTime
        Dim str選択社員 As String
        Dim int行 As Integer
    End Structure

    ''' <summary>
    ''' The helpers are created before InitializeComponent. The property setters write through to
    ''' them, so the helpers must exist before any setter runs.
    ''' </summary>
    Public Sub New()
        m_NoPrintData = False
        m_clsICF = New cls_PelnotraCommonFunction()
        m_clsCMP = New cls_YKU会社()
        m_cls有給 = New cls_有給管理()
        InitializeComponent()
        ' The break is added in code after InitializeComponent, so Detail.Height is already the
        ' designed height and the break sits at the bottom of the section. It starts hidden, and
        ' Detail_Format decides whether it shows.
        m_PageBreak = New PageBreak With {.Name = "PageBreak1", .Top = Detail.Height, .Visible = False}
        Detail.Controls.Add(m_PageBreak)
    End Sub

#Region " プロパティ "
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
            m_clsCMP.ConnectionString = Value
            m_cls有給.ConnectionString = Value
        End Set
    End Property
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

    Private Sub rptYKU0811_有給管理簿_個人_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        m_NoPrintData = True
    End Sub

    ''' <summary>
    ''' 報告書の開始時処理：rptYKU0810 と同じデータを1社員12行（1ヶ月1行：月名, DATA1～DATA31）にする
    ''' </summary>
    Private Sub rptYKU0811_有給管理簿_個人_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        txt_印刷日.Text = Now.ToString("yyyy年MM月dd日(ddd)")
        '印字幅 10.42" を横置き 11" に収める
        With Me.PageSettings.Margins
            ' Printed width 10.42 plus 0.25 + 0.25 gives 10.92 inches, inside 11 inches.
            .Left = 0.25!
            .Right = 0.25!
            .Top = 0.5!
            .Bottom = 0.5!
        End With
        ' Resetting the counter lets a repeated Run start counting whole employees from zero.
        m_Local.int行 = 0
        Dim tbl As DataTable = Get_有給管理簿DATA(m_clsICF, m_cls有給, m_Local.int会社CD, m_Local.str選択社員, m_Local.dteシステム日付)
        ' Clone copies the columns without rows. The added 月名 and DATA1…DATA31 columns come after
        ' all the original ones.
        Dim tbl月 As DataTable = tbl.Clone()
        tbl月.Columns.Add("月名", GetType(String))
        For intDay As Integer = 1 To 31
            tbl月.Columns.Add("DATA" & intDay, GetType(String))
        Next
        ' Each employee yields 12 consecutive rows, in the order of tbl. Detail_Format's Mod 12
        ' test depends on this grouping.
        For Each dRow As DataRow In tbl.Rows
            For intMonth As Integer = 1 To 12
                Dim dr As DataRow = tbl月.NewRow
                ' ItemArray has exactly the original columns in the same positions, so it fills
                ' the cloned columns, and the added ones are set below.
                dr.ItemArray = dRow.ItemArray
                ' For example, intMonth 3 copies 月名3 into 月名, and DATA3_1…DATA3_31 into
                ' DATA1…DATA31.
                dr("月名") = dRow("月名" & intMonth)
                For intDay As Integer = 1 To 31
                    dr("DATA" & intDay) = dRow("DATA" & intMonth & "_" & intDay)
                Next
                tbl月.Rows.Add(dr)
            Next
        Next
        Me.DataSource = tbl月
    End Sub

    ''' <summary>
    ''' 12ヶ月目の行の後で改ページ（最後の社員の後は改ページしない）
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If m_NoPrintData = True Then Return
        m_Local.int行 += 1
        ' Example: 2 employees give 24 rows. The break shows after row 12, and row 24 is the last,
        ' so no break is added there.
        m_PageBreak.Visible = (m_Local.int行 Mod 12 = 0 AndAlso m_Local.int行 < CType(Me.DataSource, DataTable).Rows.Count)
    End Sub

End Class
