''' <summary>
''' データベースの更新: brings an older Holiday.mdb up to the program's own empty database
''' (My.Resources.Holiday): missing tables and columns are added, and the S_03_作業管理 rows the
''' program expects. Runs when shown, then closes.
''' </summary>
Public Class frmYKU0003_Upgrade
    Inherits System.Windows.Forms.Form

    ''' <summary>The tables of the program's database.</summary>
    Private Shared ReadOnly CN_TABLES As String() = {"M_01_会社", "M_02_ITEM", "M_03_部署", "M_09_社員",
        "D_10_有給情報", "S_03_作業管理", "S_98_SYSTEMDATA", "S_99_LOG"}

    ''' <summary>
    ''' Kept so Run_Upgrade can build the temporary database's connection string from it, changing
    ''' only its Data Source.
    ''' </summary>
    Private m_strConnectionString As String
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private lbl_案内 As New Label

    Public Sub New()
        Me.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "データベースの更新"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(420, 100)
        lbl_案内.SetBounds(20, 20, 380, 60)
        lbl_案内.Text = "データベースを新しいバージョンに更新しています。" & vbNewLine & "しばらくお待ちください。"
        Me.Controls.Add(lbl_案内)
    End Sub

    ''' <summary>
    ''' Set this before the form is shown: the Shown handler starts the upgrade at once with this
    ''' value.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property

    Private Sub frmYKU0003_Upgrade_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Paints the label first, because Run_Upgrade blocks the UI thread until it finishes.
        Me.Refresh()
        Try
            ' On any exception a message is shown and the form still closes. Changes already
            ' executed before the failure are not undone here.
            Call Run_Upgrade()
        Catch ex As Exception
            MsgBox("データベースの更新に失敗しました。" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "データベースの更新")
        End Try
        Me.Close()
    End Sub

    ''' <summary>Adds to the database what the program's empty database has and it lacks.</summary>
    Friend Sub Run_Upgrade()
        ' A GUID in format "N" (32 hex digits, no hyphens) gives each run its own temporary file
        ' name.
        Dim strNew As String = IO.Path.Combine(IO.Path.GetTempPath(), "Holiday_" & Guid.NewGuid().ToString("N") & ".mdb")
        IO.File.WriteAllBytes(strNew, My.Resources.Holiday)
        Try
            Dim clsNew As New cls_PelnotraCommonFunction
            ' Only the text from "Data Source=" up to the next semicolon is replaced, so the
            ' provider and other settings stay the same. If the string has no Data Source, nothing
            ' is replaced and clsNew reads the user's own database.
            clsNew.ConectionString = System.Text.RegularExpressions.Regex.Replace(m_strConnectionString, "Data Source=[^;]*", "Data Source=" & strNew)
            For Each strTable As String In CN_TABLES
                ' WHERE 1=0 returns no rows but still gives the column names and types.
                Dim tblNew As DataTable = clsNew.GetQueryDataSet("SELECT * FROM " & strTable & " WHERE 1=0", "t_Tmp").Tables(0)
                Dim tblOld As DataTable = Nothing
                Try
                    ' Any error here, not only a missing table, counts as "table absent" and leads
                    ' to CREATE TABLE.
                    tblOld = m_clsICF.GetQueryDataSet("SELECT * FROM " & strTable & " WHERE 1=0", "t_Tmp").Tables(0)
                Catch ex As Exception
                End Try
                If tblOld Is Nothing Then
                    ' Only each column's name and its type from Get_型 are carried over, in the
                    ' reference order. The column check below is skipped because the new table
                    ' already has every column.
                    m_clsICF.ExecQuery("CREATE TABLE " & strTable & " (" &
                        String.Join(",", From c As DataColumn In tblNew.Columns Select c.ColumnName & " " & Get_型(c)) & ")")
                    Continue For
                End If
                ' Columns that only the old table has are left in place; nothing is dropped.
                For Each col As DataColumn In tblNew.Columns
                    If tblOld.Columns.Contains(col.ColumnName) = False Then
                        m_clsICF.ExecQuery("ALTER TABLE " & strTable & " ADD COLUMN " & col.ColumnName & " " & Get_型(col))
                        ' Fills the new column in every existing row: "" for String columns, 0 for
                        ' all other types, so old rows do not keep NULL.
                        m_clsICF.ExecQuery("UPDATE " & strTable & " SET " & col.ColumnName & "=?", If(col.DataType Is GetType(String), CObj(""), CObj(0)))
                    End If
                Next
            Next
            ' The work rows: every 作業ID of the program's database that is missing.
            For Each row As DataRow In clsNew.GetQueryDataSet("SELECT 作業ID FROM S_03_作業管理 ORDER BY 作業ID", "t_Tmp").Tables(0).Rows
                ' Rows are matched by 作業ID only, and an existing row is never changed.
                If m_clsICF.GetQueryDataSet("SELECT 作業ID FROM S_03_作業管理 WHERE 作業ID=?", "t_Tmp", row("作業ID")).Tables(0).Rows.Count = 0 Then
                    ' A missing row gets 作業区分 0 and an empty 文字情報10; no other values are taken
                    ' from the reference row.
                    m_clsICF.ExecQuery("INSERT INTO S_03_作業管理 (作業ID,作業区分,文字情報10) VALUES (?,0,'')", row("作業ID"))
                End If
            Next
        Finally
            ' Runs whether or not the upgrade failed, so the temporary copy is removed in both
            ' cases.
            IO.File.Delete(strNew)
        End Try
    End Sub

    ''' <summary>The column type in Access SQL: INT (Long), DOUBLE or TEXT.</summary>
    Private Shared Function Get_型(col As DataColumn) As String
        ' String maps to TEXT; Double, Decimal and Single map to DOUBLE; any other type, such as
        ' Integer, Boolean or Date, falls through to INT.
        If col.DataType Is GetType(String) Then Return "TEXT"
        If col.DataType Is GetType(Double) OrElse col.DataType Is GetType(Decimal) OrElse col.DataType Is GetType(Single) Then Return "DOUBLE"
        Return "INT"
    End Function

End Class
