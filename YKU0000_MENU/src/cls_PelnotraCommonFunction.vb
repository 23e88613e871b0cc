''' <summary>
''' 共通クラス: runs the program's SQL against the database named by ConectionString, and holds the
''' small helpers the program shares (numbers from text, folders and files, rounding).
''' Paths are built with "\" by the callers; here "\" becomes the separator of the system.
''' </summary>
Public Class cls_PelnotraCommonFunction

#Region "列挙定数"
    ''' <summary>端数処理の方法</summary>
    Public Enum 端数処理 As Integer
        切捨 = 0
    End Enum
#End Region

#Region "変数宣言"
    Private m_Local As STRUCT_LOCAL

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
    End Structure
#End Region

#Region "Property"
    ''' <summary>Connectionstring値</summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
        End Set
    End Property

    ''' <summary>プログラムのフォルダ（末尾に区切りなし）</summary>
    Public ReadOnly Property AppPath() As String
        Get
            Return System.Windows.Forms.Application.StartupPath
        End Get
    End Property
#End Region

#Region "DB"
    '--------------------------------------------------------------------
    '   SQLを実行し結果をDataSetで返す
    '
    '   引数
    '       strSQL          String      SQL文（値は ? で渡せる）
    '       strTableName    String      テーブル名
    '       values          Object()    ? に順に入れる値（Null は DBNull.Value）
    '   戻り値              DataSet     Tables(0) は行がなくても列を持つ
    '   エラーは呼出し元へ返す
    '--------------------------------------------------------------------
    Public Function GetQueryDataSet(ByVal strSQL As String, ByVal strTableName As String, ByVal ParamArray values() As Object) As DataSet
        Dim ds As New DataSet
        Using con As New OleDbConnection(m_Local.strConnectionString)
            con.Open()
            Using da As New OleDbDataAdapter(New_Command(strSQL, con, values))
                da.Fill(ds, strTableName)
            End Using
            con.Close()
        End Using
        Return ds
    End Function

    '--------------------------------------------------------------------
    '   更新系SQLを実行する（値は ? で渡せる）。エラーは呼出し元へ返す
    '--------------------------------------------------------------------
    Public Sub ExecQuery(ByVal strSQL As String, ByVal ParamArray values() As Object)
        Using con As New OleDbConnection(m_Local.strConnectionString)
            con.Open()
            Using cmd As OleDbCommand = New_Command(strSQL, con, values)
                cmd.ExecuteNonQuery()
            End Using
            con.Close()
        End Using
    End Sub

    Private Function New_Command(ByVal strSQL As String, ByVal con As OleDbConnection, ByVal values() As Object) As OleDbCommand
        Dim cmd As New OleDbCommand(strSQL, con)
        If values IsNot Nothing Then
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", If(value, DBNull.Value))
            Next
        End If
        Return cmd
    End Function
#End Region

#Region "Method"
    ''' <summary>Val of the text, with thousands separators dropped; Nothing gives 0.</summary>
    Public Function ValEx(ByVal strValue As String) As Double
        Return Val((strValue & "").Replace(",", ""))
    End Function

    ''' <summary>
    ''' True when the folder exists. A missing folder is made when blnCreate is True; False when it
    ''' cannot be made.
    ''' </summary>
    Public Function IsFileFolder(ByVal strPath As String, ByVal blnCreate As Boolean) As Boolean
        Dim strDir As String = To_OSPath(strPath)
        If strDir = "" Then Return False
        If System.IO.Directory.Exists(strDir) Then Return True
        If blnCreate = False Then Return False
        Try
            System.IO.Directory.CreateDirectory(strDir)
        Catch ex As Exception
            Return False
        End Try
        Return System.IO.Directory.Exists(strDir)
    End Function

    ''' <summary>
    ''' True when the file exists. The name is joined to the folder with "\" unless one of them is
    ''' empty or already has it, so ("", full path), (folder, "\file") and (folder, "file") all work.
    ''' </summary>
    Public Function IsFileExists(ByVal strFolder As String, ByVal strFile As String) As Boolean
        Dim strFolderX As String = strFolder & ""
        Dim strFileX As String = strFile & ""
        Dim strPath As String
        If strFolderX = "" OrElse strFileX = "" OrElse strFolderX.EndsWith("\") OrElse strFileX.StartsWith("\") Then
            strPath = strFolderX & strFileX
        Else
            strPath = strFolderX & "\" & strFileX
        End If
        If strPath = "" Then Return False
        Return System.IO.File.Exists(To_OSPath(strPath))
    End Function

    ''' <summary>端数処理: 切捨 drops the fraction (toward zero).</summary>
    Public Function Calc_端数処理(ByVal dblValue As Double, ByVal int端数処理 As 端数処理) As Double
        Select Case int端数処理
            Case 端数処理.切捨
                Return Math.Truncate(dblValue)
        End Select
        Return dblValue
    End Function

    Private Function To_OSPath(ByVal strPath As String) As String
        Return (strPath & "").Replace("\"c, System.IO.Path.DirectorySeparatorChar)
    End Function
#End Region

End Class
