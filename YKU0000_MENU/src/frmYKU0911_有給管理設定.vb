' Provides the paid-leave management settings form, which the caller configures through write-only
' properties for connection string, company code, app name and launch mode before showing it. On
' load the form extends its title and, in expired mode, disables the register button. The register
' button runs Save_給与賞与項目, which validates input, clears the change flag and reports success. The
' helper functions write rows of M_02_ITEM as an upsert: IsData_給与賞与項目 checks for the key, then
' Update_給与賞与項目 or Insert_給与賞与項目 runs SQL built by concatenation with single quotes doubled.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input.Interop
Public Class frmYKU0911_有給管理設定
    ''' <summary>
    ''' ローカル構造体
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim strAppName As String
        Dim int会社CD As Integer
        Dim dte給与年 As DateTime  '給与年度対応
        ''' <summary>
        ''' Cleared after a successful save, both inside Save_給与賞与項目 and again in the register click
        ''' handler.
        ''' </summary>
        Dim blnChangeFlg As Boolean
        ''' <summary>
        ''' Read in the Load handler to decide whether registration is allowed.
        ''' </summary>
        Dim int起動MODE As cls_YKU会社.EN_起動MODE
    End Structure
    Private Const CN_APPNAME As String = "有給管理君"
    Private m_Local As STRUCT_LOCAL  'ローカル構造体
    ''' <summary>
    ''' Every query in this form goes through this object, so ConectionString must be assigned
    ''' before any database call.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction = New cls_PelnotraCommonFunction

    ''' <summary>定数宣言</summary>
    Private Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum
    Public WriteOnly Property 会社CD As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
    Public WriteOnly Property AppName As String
        Set(ByVal value As String)
            m_Local.strAppName = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the value locally and also forwards it to the shared database helper.
    ''' </summary>
    Public WriteOnly Property ConectionString As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            'データベースアクセス設定
            m_clsICF.ConectionString = value
        End Set
    End Property

    Public WriteOnly Property 起動MODE As cls_YKU会社.EN_起動MODE
        Set(ByVal value As cls_YKU会社.EN_起動MODE)
            m_Local.int起動MODE = value
        End Set
    End Property

    Private Sub frmYKU0911_有給管理設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter
                ' Up moves backward. Down and Enter move forward unless the modifier is exactly
                ' Shift, so Shift+Enter moves backward while Ctrl+Shift+Enter still moves forward.
                ' The trailing arguments keep the search to tab stops, include nested containers
                ' and wrap around at the ends.
                SelectNextControl(ActiveControl, CBool(IIf(e.KeyCode = Keys.Up, False, IIf(e.Modifiers = Keys.Shift, False, True))), True, True, True)
                ' Marks the key as consumed so the focused control does not also act on it.
                e.Handled = True
        End Select
    End Sub

    Private Sub frmYKU0911_有給管理設定_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Text & " - " & CN_APPNAME

        Call Me.Set_項目()
        ' Runs after Set_項目, so the button state set here is final when the form appears.
        If m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版 Then '期限切れの場合は、登録ボタンを押せない
            btn_登録.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' 給与項目の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_項目()

    End Sub
    ''' <summary>
    ''' データ入力欄がフォーカスを得たとき、文字色と背景色を反転する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 入力欄_Enter(sender As Object, e As EventArgs)
        ' The sender is cast to Edit, so attaching this handler to any other control type raises
        ' an invalid cast error.
        CType(sender, Edit).BackColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' データ入力欄がフォーカスを失ったとき、文字色と背景色を元に戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 入力欄_Leave(sender As Object, e As EventArgs)
        CType(sender, Edit).BackColor = Color.White
    End Sub
    Private Sub btn_閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' 登録ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_登録.Click
        '登録処理
        Me.Cursor = Cursors.WaitCursor
        ' A False result skips the message and leaves the change flag as it was, but the cursor is
        ' still reset below.
        If Me.Save_給与賞与項目() Then
            MessageBox.Show("登録しました。", "確認 - " & m_Local.strAppName, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            m_Local.blnChangeFlg = False
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' DBを更新する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Save_給与賞与項目() As Boolean

        ' Preset to False so that an early Exit Function reports failure.
        Save_給与賞与項目 = False
        '入力チェック
        If Not Check_Input() Then Exit Function

        m_Local.blnChangeFlg = False
        Save_給与賞与項目 = True

    End Function
    ''' <summary>
    ''' 給与_課税_除外対象引去り
    ''' </summary>
    ''' <param name="str課税名"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Set_非課税情報(ByVal str課税名 As String, ByVal intITEMCD As Integer, bln賞与 As Boolean) As Boolean

        Dim strITEM_KIND As String = ""
        Dim int課税と非課税のチェック As Integer = 0
        Dim strSQL As String = String.Empty

        Set_非課税情報 = False
        If bln賞与 = False Then
            ' The item kind selects the salary taxable-flag rows, while the value used when bln賞与
            ' is True selects the bonus rows.
            strITEM_KIND = "SLY_K_TAXFLG_SIKYU"
        Else
            strITEM_KIND = "SLY_S_TAXFLG_SIKYU"
        End If
        ' Only the exact text 非課税 maps to 1. Any other value, including an empty string, maps to
        ' 0.
        If str課税名 = "非課税" Then
            int課税と非課税のチェック = 1
        Else
            int課税と非課税のチェック = 0
        End If
        ' The existence check and the write use the same key, so each item has at most one row
        ' through this path. For example, with bln賞与 True, 非課税 and ITEMCD 5, kind
        ' SLY_S_TAXFLG_SIKYU is written with 処理区分1 = 1, and the name stored is the fixed text
        ' 課税・非課税.
        If IsData_給与賞与項目(strITEM_KIND, intITEMCD) Then
            If Not Update_給与賞与項目(strITEM_KIND, intITEMCD, "課税・非課税", int課税と非課税のチェック) Then GoTo JUMP_Set_非課税情報
        Else
            If Not Insert_給与賞与項目(strITEM_KIND, intITEMCD, "課税・非課税", int課税と非課税のチェック) Then GoTo JUMP_Set_非課税情報
        End If
        Set_非課税情報 = True

' This is reached only when Update or Insert returns False, leaving the result False. Database
' errors from those functions are rethrown instead and do not arrive here.
JUMP_Set_非課税情報:
        Exit Function
    End Function
    ''' <summary>
    ''' データ存在チェック
    ''' </summary>
    ''' <param name="strITEM区分"></param>
    ''' <param name="intITEMCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsData_給与賞与項目(ByVal strITEM区分 As String, ByVal intITEMCD As Integer) As Boolean
        Dim strSQL As String = String.Empty
        Dim ds As Data.DataSet

        IsData_給与賞与項目 = False

        strSQL = strSQL & " SELECT ITEMCD "
        strSQL = strSQL & " FROM M_02_ITEM WHERE"
        ' Doubling single quotes keeps the kind inside its SQL literal, and ITEMCD is an integer
        ' so it is appended unquoted.
        strSQL = strSQL & "     ITEM区分='" & Replace(strITEM区分, "'", "''") & "'"
        strSQL = strSQL & " AND 見出区分=0"
        strSQL = strSQL & " AND SUB区分=0"
        strSQL = strSQL & " AND ITEMCD=" & intITEMCD
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        With ds
            ' Only the first table's row count matters here, so any matching row yields True.
            If .Tables(0).Rows.Count > 0 Then
                IsData_給与賞与項目 = True
            End If
        End With
        ds.Dispose()
        ds = Nothing

    End Function

    ''' <summary>
    ''' チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check_Input() As Boolean

        Check_Input = False

        Check_Input = True

    End Function

    ''' <summary>
    ''' DBを更新するSQL文を設定(インサート版)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Insert_給与賞与項目(ByVal strITEM区分 As String, ByVal intITEMCD As Integer, ByVal str名称 As String, ByVal int処理区分1 As Integer) As Boolean

        Dim strSQL As String = String.Empty

        Insert_給与賞与項目 = False
        ' An empty name becomes one space, and the same value fills both 名称 and 略称.
        If str名称.Length = 0 Then str名称 = " "

        strSQL = strSQL & " INSERT INTO M_02_ITEM ("
        strSQL = strSQL & " ITEM区分,見出区分,SUB区分,ITEMCD,名称,略称,カナ名称,"
        strSQL = strSQL & " 処理区分1,処理区分2,処理区分3,処理区分4,処理区分5,処理区分6,処理区分7,処理区分8,"
        strSQL = strSQL & " 表示順,"
        strSQL = strSQL & " 処理名1,処理名2,処理名3,処理名4,処理名5,処理名6,処理名7,処理名8,"
        strSQL = strSQL & " 表示区分,ITEM_COLOR,割引率,"
        strSQL = strSQL & " 有効FLG,削除済FLG,"
        strSQL = strSQL & "  登録日 , 更新日 , 更新時間)"
        strSQL = strSQL & " VALUES("
        strSQL = strSQL & "'" & Replace(strITEM区分, "'", "''") & "',0,0," & intITEMCD & ",'" & Replace(str名称, "'", "''") & "','" & Replace(str名称, "'", "''") & "','',"
        strSQL = strSQL & int処理区分1 & ",0,0,0,0,0,0,0,"
        ' The display order is set equal to the item code, so ITEMCD 12 sorts at position 12.
        strSQL = strSQL & intITEMCD & ","
        strSQL = strSQL & "'','','','','','','','',"
        strSQL = strSQL & "0,0,0,"
        strSQL = strSQL & "0,0,"
        ' Date and time are appended without quotes, so they are stored as numbers. A time of
        ' 09:05:03 gives 090503, which the database reads as 90503. Now is read separately for
        ' each field.
        strSQL = strSQL & DateAndTime.Now.ToString("yyyyMMdd") & "," & DateAndTime.Now.ToString("yyyyMMdd") & "," & DateAndTime.Now.ToString("HHmmss") & ");"

        Try
            m_clsICF.ExecQuery(strSQL)
            Insert_給与賞与項目 = True
        Catch exp As Exception
            ' The exception is rethrown, so callers see a failure as an exception rather than a
            ' False return.
            Throw exp
        Finally

        End Try

    End Function
    ''' <summary>
    ''' DBを更新するSQL文を設定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Update_給与賞与項目(ByVal strITEM区分 As String, ByVal intITEMCD As Integer, ByVal str名称 As String, ByVal int処理区分1 As Integer) As Boolean

        Dim strSQL As String = String.Empty

        Update_給与賞与項目 = False
        ' Matches the insert path: an empty name is stored as a single space in both name columns.
        If str名称.Length = 0 Then str名称 = " "

        strSQL = strSQL & " UPDATE M_02_ITEM SET "
        strSQL = strSQL & " 名称='" & Replace(str名称, "'", "''") & "', "
        strSQL = strSQL & " 略称='" & Replace(str名称, "'", "''") & "', "
        strSQL = strSQL & " 処理区分1=" & int処理区分1 & ","
        strSQL = strSQL & " 更新日=" & DateAndTime.Now.ToString("yyyyMMdd") & ","
        strSQL = strSQL & " 更新時間= " & DateAndTime.Now.ToString("HHmmss")
        'Where
        strSQL = strSQL & " WHERE "
        ' Uses the same four-column key as IsData_給与賞与項目, so the update targets exactly the row
        ' the existence check found.
        strSQL = strSQL & "     ITEM区分='" & Replace(strITEM区分, "'", "''") & "'"
        strSQL = strSQL & " AND 見出区分=0"
        strSQL = strSQL & " AND SUB区分=0"
        strSQL = strSQL & " AND ITEMCD=" & intITEMCD
        Try
            m_clsICF.ExecQuery(strSQL)

            Update_給与賞与項目 = True
        Catch exp As Exception
            Throw exp
        Finally
        End Try

    End Function

    Private Sub rdo_賞与支給課税9_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RadioButton32_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RadioButton34_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
End Class
