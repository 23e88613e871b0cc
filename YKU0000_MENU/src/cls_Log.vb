' Records user actions as rows in the S_99_LOG table, and reads and writes INI-style text files
' through the Win32 profile-string functions. LogWrite first asks Is_S99 whether S_03_作業管理 holds a
' row with 作業区分=43. Only then does it build a key from the company code, current date, millisecond
' time and registrant, and it either updates the matching row or inserts a new one. LogFileWrite,
' LogFileRead and Write_Err resolve file names against m_Local.strPath, which the constructor
' fills from the common function object's AppPath and which FilePath may replace. Every database
' call goes through the shared m_clsICF object, so ConnectionString and 会社CD must be set before
' LogWrite is called.
Option Strict On

Imports System.Data
Imports System.Text
Imports System.Runtime.InteropServices

Public Class cls_Log
    ''' <summary>
    ''' ログ書き込み時の処理ID         
    ''' </summary>
    Public Enum EN_処理ID As Integer
        ''' <summary>
        ''' LogWrite writes each value as its integer into the 処理ID column through CInt, so
        ''' renumbering a member changes the meaning of both existing and new log rows.
        ''' </summary>
        eログイン = 1 '' ログイン
        e期限2ヶ月前 = 2 '' 使用期限2ヶ月前 
        eSave_XmlFile = 3 'SAVE処理
        eWEB参照 = 4                'WEB参照
        eシリアル解除 = 9 'シリアル解除を行った(PW破り)
        eログインPW照会 = 10
        eMYNUMBERログインPW照会 = 11
        eM91更新 = 91   'M91が更新された 
        eREGKey無し = 92    'CPU情報で取得したレジKey
        e給与賞与_支払日選択 = 101  '給与(賞与)を算出する支払日の選択
        e会社登録_INSERT = 110
        e会社登録_UPDATE = 111
        e年末調整合計一覧_DETAIL = 200
        eUP_保険率 = 201
        e作業管理 = 202     '作業管理保存・登録
        e税率削除 = 203     '税率削除
        eSave_都道府県別保険料 = 204
    End Enum
    ''' <summary>
    ''' LOGの種類
    ''' </summary>
    Enum LOGKBN As Integer


        LOG_TYPE_ERROR = 0              'ERROR
    End Enum
    ''' <summary>
    ''' Per-instance state: LogWrite keys its rows on int会社CD and intLogin者No, and the file methods
    ''' build their paths from strPath.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim int基本開始時間 As Integer
        Dim int基本終了時間 As Integer
        Dim int目標金額 As Integer

        Dim strConnectionString As Object
        Dim int会社CD As Integer

        Dim intLogin者No As Integer
        Dim strPath As String
    End Structure

    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' Runs every query and supplies the application path; it is created in the constructor, so it
    ''' already exists when a property setter forwards a value to it.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction


    '----------------------------------------------------------------------------------
    '   プロパティ設定・取得
    '----------------------------------------------------------------------------------
    Public WriteOnly Property ConnectionString As String
        Set(value As String)
            ' Stored locally and also forwarded to m_clsICF, which is the object that actually
            ' runs the queries for LogWrite and Is_S99.
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            ' Stays 0 until set; LogWrite uses it both in the lookup key and in the inserted row.
            m_Local.int会社CD = value
        End Set
    End Property

    Public Property FilePath() As String
        Get
            FilePath = m_Local.strPath

        End Get
        Set(value As String)
            ' A new folder affects only later LogFileWrite, LogFileRead and Write_Err calls.
            m_Local.strPath = value
        End Set
    End Property

    ''' <summary>
    ''' Writes one log row per call, keyed by company code, date, time to the millisecond and
    ''' registrant; names and texts are embedded in the SQL with quotes escaped, and database errors
    ''' inside are swallowed so they do not interrupt the caller.
    ''' </summary>
    Public Sub LogWrite(int社員No As Integer, str氏名 As String, int処理ID As EN_処理ID, strMdlName As String, strSQLName As String, str作業内容 As String)

        ' Logging is switched on per database: with no 作業区分=43 row in S_03_作業管理 the method returns
        ' before touching S_99_LOG. Is_S99 runs outside the Try below, so a failing query there
        ' propagates to the caller.
        If Is_S99() = False Then
            Exit Sub
        End If

        ' Lets pending window messages run before the timestamp is taken.
        System.Windows.Forms.Application.DoEvents()
        Dim int登録日 As Integer = CInt(Now.ToString("yyyyMMdd"))
        ' HHmmssfff packs the time with milliseconds into nine digits, e.g. 14:05:09.123 becomes
        ' 140509123; this fits an Integer because the largest possible value is 235959999.
        Dim int登録時間 As Integer = CInt(Now.ToString("HHmmssfff"))
        ' Looks for a row that already uses this exact key; a hit means another write with the
        ' same company, registrant and millisecond, and that row is then overwritten instead of
        ' duplicated.
        Dim strSql As String = "SELECT 処理ID FROM S_99_LOG "
        strSql = strSql & " WHERE"
        strSql = strSql & " 会社CD=" & m_Local.int会社CD
        strSql = strSql & " And LOG登録日=" & int登録日
        strSql = strSql & " And LOG登録時間=" & int登録時間
        strSql = strSql & " And LOG登録者ID=" & m_Local.intLogin者No

        Try

            Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
            If ds.Tables(0).Rows.Count > 0 Then
                strSql = "UPDATE S_99_LOG SET "
                strSql = strSql & " 処理ID=" & CInt(int処理ID) & ","
                strSql = strSql & "社員No=" & int社員No & ","
                ' Appending "" turns Nothing into an empty string before single quotes are
                ' doubled, so a Nothing name, module name or SQL name is stored as ''.
                strSql = strSql & "氏名='" & (str氏名 & "").Replace("'", "''") & "',"
                strSql = strSql & "MdlName='" & (strMdlName & "").Replace("'", "''") & "',"
                strSql = strSql & "SQLName='" & (strSQLName & "").Replace("'", "''") & "',"
                ' The work text is treated differently: single quotes become the full-width ’
                ' instead of being doubled, and it has no & "" guard, so Nothing here raises
                ' inside the outer Try and no row is written.
                strSql = strSql & "作業情報='" & str作業内容.Replace("'", "’") & "'"
                strSql = strSql & " WHERE"
                strSql = strSql & " 会社CD=" & m_Local.int会社CD
                strSql = strSql & " And LOG登録日=" & int登録日
                strSql = strSql & " And LOG登録時間=" & int登録時間
                strSql = strSql & " And LOG登録者ID=" & m_Local.intLogin者No

                ' Errors from the write are caught and dropped, so a failed log entry does not
                ' stop the caller and is not reported.
                Try
                    m_clsICF.ExecQuery(strSql)
                Catch ex As Exception
                Finally
                End Try

            Else
                ' No row has this key yet, so a full row is inserted; the column list and the
                ' VALUES list must stay in the same order.
                strSql = " INSERT INTO S_99_LOG ("
                strSql = strSql & "  会社CD,"
                strSql = strSql & "  LOG登録日,"
                strSql = strSql & "  LOG登録時間,"
                strSql = strSql & "  LOG登録者ID,"
                strSql = strSql & "  処理ID,"
                strSql = strSql & "  社員No,"
                strSql = strSql & "  氏名,"
                strSql = strSql & "  MdlName,"
                strSql = strSql & "  SQLName,"
                strSql = strSql & "  作業情報"
                strSql = strSql & "  ) VALUES ("
                strSql = strSql & m_Local.int会社CD & ","
                strSql = strSql & int登録日 & ","
                strSql = strSql & int登録時間 & ","
                strSql = strSql & m_Local.intLogin者No & ","
                strSql = strSql & CInt(int処理ID) & ","
                strSql = strSql & int社員No & ","
                strSql = strSql & "'" & (str氏名 & "").Replace("'", "''") & "',"
                strSql = strSql & "'" & (strMdlName & "").Replace("'", "''") & "',"
                strSql = strSql & "'" & (strSQLName & "").Replace("'", "''") & "',"
                strSql = strSql & "'" & str作業内容.Replace("'", "’") & "'"
                strSql = strSql & ") "

                ' Same silent error handling as the UPDATE branch.
                Try
                    m_clsICF.ExecQuery(strSql)
                Catch ex As Exception
                Finally
                End Try
            End If
        Catch ex As Exception
        Finally
        End Try

        ' Blocks the calling thread for two seconds after every write, so each LogWrite call takes
        ' at least that long and the window does not repaint until the following DoEvents; a later
        ' call in the same sequence therefore gets a later time key.
        System.Threading.Thread.Sleep(2000)
        System.Windows.Forms.Application.DoEvents()


    End Sub
    ''' <summary>
    ''' Returns True when at least one S_03_作業管理 row has 作業区分=43; nothing else in that row is looked
    ''' at.
    ''' </summary>
    Private Function Is_S99() As Boolean
        Is_S99 = False
        Dim strSql As String = "SELECT 作業区分 FROM S_03_作業管理 "
        strSql = strSql & " WHERE "
        strSql = strSql & " 作業区分=43"
        strSql = strSql & " "
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            Is_S99 = True
        End If
        ds.Dispose()
        ds = Nothing
    End Function
    '=========================================================================================
    '   ログファイル書き込み
    '   
    '   内容
    '       書き込み内容をinifileに書き込む
    '
    '   引数
    '               strAppName      String      アプリケーション名
    '               strKeyName      String      キー名
    '               strData         String      書き込み内容
    '               strFileName     String      inifile名
    '
    '=========================================================================================
    Public Sub LogFileWrite(strAppName As String, strKeyName As String, strData As String, strFileName As String)
        Try
            ' The write happens only when m_clsICF.IsFileFolder returns True for the configured
            ' folder; otherwise the call does nothing and reports nothing.
            If m_clsICF.IsFileFolder(m_Local.strPath, True) = True Then

                WritePrivateProfileString(strAppName, strKeyName, strData, m_Local.strPath & "\" & strFileName)
            End If
        Catch ex As Exception
            ' Exceptions are shown in a message box instead of being rethrown.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' No CharSet is given, so strings are marshaled as ANSI, unlike the two read declarations
    ''' below, which use CharSet.Auto.
    ''' </summary>
    <DllImport("KERNEL32.DLL", EntryPoint:="WritePrivateProfileString")>
    Public Shared Function WritePrivateProfileString(lpAppName As String, lpKeyName As String, lpString As String, lpFileName As String) As Integer

    End Function
    <DllImport("KERNEL32.DLL", EntryPoint:="GetPrivateProfileString", CharSet:=CharSet.Auto)>
    Public Shared Function GetPrivateProfileString(lpAppName As String, lpKeyName As String, lpDefault As String, lpReturnedString As System.Text.StringBuilder, nSize As Integer, lpFileName As String) As Integer

    End Function
    <DllImport("KERNEL32.DLL", EntryPoint:="GetPrivateProfileInt", CharSet:=CharSet.Auto)>
    Public Shared Function GetPrivateProfileInt(ByVal lpAppName As String,
                           ByVal lpKeyName As String,
                           ByVal nDefault As Integer,
                           ByVal lpFileName As String) As Integer

    End Function

    '=========================================================================================
    '   ログファイル読み込み
    '   
    '   内容
    '       inifileから内容を読み込む
    '
    '   引数
    '               strAppName      String          アプリケーション名
    '               strKeyName      String          キー名
    '               strDefault      String          初期値名
    '               strFileName     String          inifile名
    '   戻り
    '               LogFileRead     String          読み込み内容
    '
    '=========================================================================================
    Public Function LogFileRead(strAppName As String, strKeyName As String, strDefault As String, strFileName As String) As String
        LogFileRead = ""

        Try
            Dim RET As Integer
            ' The buffer holds 256 characters, so GetPrivateProfileString cuts longer values to
            ' fit, and it returns strDefault when the section or key is missing.
            Dim SB As New System.Text.StringBuilder(256)

            ' プライベートプロファイル文字列の取得
            RET = GetPrivateProfileString(strAppName, strKeyName, strDefault, SB, SB.Capacity, m_Local.strPath & "\" & strFileName)
            ' If an exception occurs, the function still returns the empty string set above.
            LogFileRead = SB.ToString()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
    End Function
    ''' <summary>
    ''' This overload is chosen when the default is an Integer; GetPrivateProfileInt returns
    ''' strDefault when the key is missing, and the function returns 0 if the call throws.
    ''' </summary>
    Public Function LogFileRead(strAppName As String, strKeyName As String, strDefault As Integer, strFileName As String) As Integer
        LogFileRead = 0

        Try
            ' プライベートプロファイル文字列の取得
            LogFileRead = GetPrivateProfileInt(strAppName, strKeyName, strDefault, m_Local.strPath & "\" & strFileName)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
    End Function

    '----------------------------------------------------------------------------------
    '   コンストラクター
    '----------------------------------------------------------------------------------
    Public Sub New()
        m_clsICF = New cls_PelnotraCommonFunction
        ' File logging defaults to the application path; FilePath can change it afterwards.
        m_Local.strPath = m_clsICF.AppPath
    End Sub
    ''' <summary>
    ''' Writes one error report per call to a new .err file whose name carries the time to the
    ''' millisecond, then optionally tells the user.
    ''' </summary>
    Public Overloads Sub Write_Err(strErrMsg As String, strSQL As String, strAppName As String, strkey As String, Optional blnMsg表示 As Boolean = True)
        Dim strERROR_FILENAME As String = "エラー" & Now.ToString("yyyyMMdd HHmmss fff") & ".err"
        Select Case strErrMsg
            ' Only the exact message text "UPDATE" switches the file name prefix; every other
            ' message keeps the エラー prefix.
            Case "UPDATE"
                strERROR_FILENAME = "保存処理_" & Now.ToString("yyyyMMdd HHmmss fff") & ".err"
        End Select


        Dim str書き込み内容 As String = "プログラム：" & strAppName & "内" & strkey & "にてエラーが発生しました" & vbCrLf & vbCrLf
        str書き込み内容 = str書き込み内容 & "発生したエラー：" & vbCrLf & strErrMsg & vbCrLf & vbCrLf
        str書き込み内容 = str書き込み内容 & "実行したSQL命令：" & vbCrLf & strSQL & vbCrLf & vbCrLf


        ' The whole report is written as a single value under section strAppName with an empty key
        ' name, in the folder that LogFileWrite resolves from m_Local.strPath.
        LogFileWrite(strAppName, "", str書き込み内容, strERROR_FILENAME)
        If blnMsg表示 = True Then
            MsgBox("エラーが発生しました。エラーの情報を保存しました。" & vbCrLf & strErrMsg, MsgBoxStyle.Information, "確認")
        End If
        Return


    End Sub

End Class
