''' <summary>
''' A Windows Forms dialog for picking one or more employees of a company from a checkbox grid, with
''' the choice passed in and out as a semicolon-separated list of employee numbers. The caller sets
''' the connection string, company code, extraction year-month, display mode and any prior selection
''' before showing the form. On load, the form queries matching employees, fills the grid and
''' re-checks the rows named in the prior selection. 確定 rebuilds the list from the checked rows and
''' closes with OK, while 終了 closes with Cancel.
''' </summary>
Public Class frmYKU0009_社員選択

    '////////////////////////////////////////////////////////////////////////////////
    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As cls_PelnotraCommonFunction = New cls_PelnotraCommonFunction
    Private m_PageSetting As AS_ActiveReports2016.MarginSettingWindow = New AS_ActiveReports2016.MarginSettingWindow

    '////////////////////////////////////////////////////////////////////////////////
    Private Enum EN_COL As Integer
        eCHK = 0
        e社員No
        e氏名
        eカナ氏名
    End Enum

    Public Enum EN_表示MODE As Integer
        e在職者 = 0
        e退職者 = 1
    End Enum

    '//////////////////////////////////////////////////////////////////////////
    Private Structure STRUCT_LOCAL
        Dim int会社CD As Integer                           ' 会社CD 
        Dim strConnectionString As String
        Dim dteシステム日付 As Date
        Dim blnChangeFlg As Boolean                           ' データチェンジフラグ
        Dim blnDataLoad As Boolean                           ' データロードフラグ
        Dim int表示Mode As EN_表示MODE
        Dim int指定社員No As Integer
        Dim enm起動 As cls_YKU会社.EN_起動MODE
        Dim ds選択 As DataSet
        Dim int抽出年月 As Integer
        Dim str選択 As String
    End Structure
    '//////////////////////////////////////////////////////////////////////////
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property

    '//////////////////////////////////////////////////////////////////////////
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property

    '//////////////////////////////////////////////////////////////////////////
    Public WriteOnly Property 抽出年月() As Integer
        Set(ByVal value As Integer)
            m_Local.int抽出年月 = value
        End Set
    End Property

    '//////////////////////////////////////////////////////////////////////////
    Public WriteOnly Property 表示MODE() As EN_表示MODE
        Set(ByVal value As EN_表示MODE)
            m_Local.int表示Mode = value
        End Set
    End Property
    '//////////////////////////////////////////////////////////////////////////
    Public Property 選択_社員No As String
        Get
            Return m_Local.str選択
        End Get
        Set(ByVal value As String)
            m_Local.str選択 = value
        End Set
    End Property

    '//////////////////////////////////////////////////////////////////////////
    Private Sub frmYKU0009_社員選択_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strSQL As String
        Dim ds As DataSet
        strSQL = " SELECT 社員No,氏名,カナ氏名 FROM M_09_社員 "
        strSQL                                                          &= " WHERE "
        strSQL                                                          &= " 会社CD=" & m_Local.int会社CD
        strSQL                                                          &= " AND 削除済FLG=0 "
        strSQL                                                          &= " AND 有効FLG=0 "
        ' Appends the day 31 to the year-month, so 202404 gives 入社日付<=20240431 and includes anyone
        ' who joined up to the end of that month.
        strSQL                                                          &= " AND 入社日付<=" & m_Local.int抽出年月 & "31"
        ' Any other mode value adds no retirement filter, so both current and retired employees
        ' are listed.
        Select Case m_Local.int表示Mode
            Case EN_表示MODE.e在職者
                strSQL                                                  &= " AND 退職日付=0"
            Case EN_表示MODE.e退職者
                strSQL                                                  &= " AND 退職日付>0"
        End Select
        strSQL                                                          &= " ORDER BY 社員No"

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        With Me.dgv_社員選択
            For Each r As DataRow In ds.Tables(0).Rows
                .Rows.Add(False, r("社員No"), r("氏名").ToString, r("カナ氏名").ToString)
            Next
            ' For a selection of "101;205", each number is searched for in turn. Only the first
            ' matching row is checked, and numbers with no row are ignored.
            If m_Local.str選択.Length > 0 Then
                Dim s As String()
                s = m_Local.str選択.Split(";")
                For idx As Integer = 0 To s.Length - 1
                    For i As Integer = 0 To .RowCount - 1
                        ' The cell holds the database value while s(idx) is a string, so the
                        ' equality relies on VB's loose comparison.
                        If .Rows(i).Cells(EN_COL.e社員No).Value = s(idx) Then
                            .Rows(i).Cells(EN_COL.eCHK).Value = True
                            Exit For
                        End If
                    Next
                Next
            End If
        End With

    End Sub
    '//////////////////////////////////////////////////////////////////////////
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_終了.Click, btn_確定.Click
        ' Both buttons share this handler, and the sender's control name selects the action.
        Select Case sender.name
            Case btn_確定.Name
                Dim cnt As Integer
                cnt = 0
                With Me.dgv_社員選択
                    For i As Integer = 0 To .RowCount - 1
                        If CBool(.Rows(i).Cells(CInt(EN_COL.eCHK)).Value) = True Then
                            cnt += 1
                        End If
                    Next
                End With
                ' With nothing checked, the dialog stays open and the previous selection string is
                ' left unchanged.
                If cnt = 0 Then
                    MsgBox("印刷する社員が選択されていません", vbInformation, "確認")
                    Exit Sub
                Else
                    ' Rebuilds the string in grid order, i.e. by employee number. For checked rows
                    ' 101 and 205, it becomes "101", then "101;205".
                    m_Local.str選択 = ""
                    With Me.dgv_社員選択
                        For i As Integer = 0 To .RowCount - 1
                            If m_Local.str選択.Length = 0 Then
                                If CBool(.Rows(i).Cells(EN_COL.eCHK).Value) Then
                                    m_Local.str選択 = .Rows(i).Cells(EN_COL.e社員No).Value
                                End If
                            Else
                                If CBool(.Rows(i).Cells(EN_COL.eCHK).Value) Then
                                    m_Local.str選択 &= ";" & .Rows(i).Cells(EN_COL.e社員No).Value
                                End If
                            End If
                        Next
                    End With
                End If
                ' The caller should read 選択_社員No only when it receives OK.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()

            Case btn_終了.Name
                ' Cancel leaves the selection string as it was passed in.
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
        End Select
    End Sub

End Class
