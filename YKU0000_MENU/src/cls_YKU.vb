''' <summary>
''' Holds a company code and connection settings, the enum codes declared here, a Rijndael-based
''' string encryption keyed by a date number, and reads and writes of S_98_SYSTEMDATA and S_03_作業管理.
''' Move_String turns the date into a password and hands it to EncryptString or DecryptString. Both
''' of those derive their key and IV through GenerateKeyFromPassword, so the two directions stay in
''' step only while that derivation is unchanged. Database work goes through m_clsICF, which the
''' constructor creates and ConectionString configures, so the connection must be set before
''' Save_MNPW, Get_SYSDATA or Save_SYSDATA is called.
''' </summary>
Public Class cls_YKU
#Region "変数宣言"
    Private m_clsICF As cls_PelnotraCommonFunction
    Private m_Local As STRUCT_LOCAL

    Private Structure STRUCT_LOCAL
        Dim int会社CD As Integer
        Dim strConnectionString As String


    End Structure
    ''' <summary>印刷設定格納パス</summary>
    Private Const CN_印刷設定_PATH As String = "C:\pellalin\有給\"


#End Region

#Region "列挙定数"
    ''' <summary>
    ''' SYSID values for S_98_SYSTEMDATA rows; Save_SYSDATA takes this type, while Get_SYSDATA
    ''' accepts any integer.
    ''' </summary>
    Public Enum EN_SYSDATA As Integer       'SYSDATA_ID
        eDEBUG日付 = 1
        e従業員有給取得状況一覧_備考 = 901


    End Enum

    Public Enum EN_有給種別CD As Integer
        e1日 = 24
        e半日 = 12
        e1H = 1
        e2H = 2
        e3H = 3
        e4H = 4
        e5H = 5
        e6H = 6
        e7H = 7
        e無し = 0
        e初期DATA = 99
    End Enum

    Public Enum EN_性別 As Integer
        e男性 = 1
        e女性 = 2
    End Enum

    Public Enum EN_有給DATA区分CD As Integer
        e初期DATA = 1
        e付与DATA = 2
        e有給利用DATA = 3
        e調整DATA = 4
    End Enum
    '----------------------------------------------------------------------------------
    '　定数定義　基礎情報・源泉所得税・区分CD　2023.10.03
    '----------------------------------------------------------------------------------
    Public Enum EN_源泉所得税_区分CD As Integer         '2023.10.03
        e甲欄 = 1
        e乙欄 = 2
        e計算しない = 3
    End Enum
    Public Enum EN_勤務形態CD As Integer
        e未設定 = 0
        e正社員 = 1
        e契約社員 = 2
        eパート = 3

    End Enum
#End Region
    ''' <summary>M_01_社員の「照会Pass」項目</summary>
    Public Const CN_ITEM_PASS As String = "YKU_ITEM_PASS"


#Region "コンストラクター"
    Public Sub New()
        m_clsICF = New cls_PelnotraCommonFunction
    End Sub
#End Region

#Region "Property"

    ''' <summary>Connectionstring値</summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value

            ' Forwarded to m_clsICF, which runs every query in this class.
            m_clsICF.ConectionString = Value
        End Set
    End Property
    ''' <summary>会社CD</summary>
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
#End Region

#Region "文字列からKey値を利用して暗号化or複合化する"
    ''' <summary>文字列からKey値を利用して暗号化or複合化する</summary>
    Public Function Move_String(strData As String, int日付 As Integer, blnEnc As Boolean) As String
        Dim Rst As String = ""
        Dim strDate As String = ""
        Dim intVal As Integer = 0
        ' Empty input or a date of 0 returns an empty string without touching the cipher; a
        ' Nothing strData throws here on .Length.
        If strData.Length = 0 Then
            Return Rst
        End If
        If int日付 = 0 Then
            Return Rst
        End If
        ' The decimal text of the date becomes the password, e.g. 1234 gives "1234".
        strDate = int日付
        'Keyを作る
        For intIDX As Integer = 0 To strDate.Length - 1
            intVal += Val(strDate.Substring(intIDX, 1))
        Next
        If intVal > 0 Then
            ' Errors from bad Base64 or a wrong date are not caught here and reach the caller.
            If blnEnc = True Then
                'Encrypt the initial string
                Rst = EncryptString(strData, strDate)
            Else
                'Decrypt the string
                Rst = DecryptString(strData, strDate)
            End If
        End If

        Return Rst

    End Function

    ''' <summary>
    ''' The same text and password always give the same Base64 output, because the salt is fixed and
    ''' the IV is derived from the password instead of being generated at random.
    ''' </summary>
    Public Shared Function EncryptString(sourceString As String, password As String) As String
        Dim rijndael As New System.Security.Cryptography.RijndaelManaged()
        Dim key As Byte(), iv As Byte()
        ' 暗号化鍵と初期化ベクタの生成
        GenerateKeyFromPassword(password, rijndael.KeySize, key, _
        rijndael.BlockSize, iv)
        ' RijndaelManaged defaults to a 256-bit key and a 128-bit block, so
        ' GenerateKeyFromPassword returns 32 key bytes and 16 IV bytes; CBC mode with PKCS7
        ' padding is also the default.
        rijndael.Key = key
        rijndael.IV = iv
        ' 暗号化する文字列を UTF-8 でバイト型配列に変換
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(sourceString)
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = _
            rijndael.CreateEncryptor()
        ' TransformFinalBlock pads and encrypts the whole input in one call, so the output length
        ' is the UTF-8 length rounded up to the next multiple of 16 bytes, e.g. 5 bytes give 16
        ' and 16 bytes give 32.
        Dim encBytes As Byte() = encryptor.TransformFinalBlock( _
            strBytes, 0, strBytes.Length)
        encryptor.Dispose()
        ' バイト型配列を Base64 でエンコードした文字列にして返す
        Return System.Convert.ToBase64String(encBytes)
    End Function
    ''' <summary>
    ''' Reverses EncryptString; input that is not Base64 throws FormatException, and a wrong
    ''' password usually throws CryptographicException on the padding check instead of returning
    ''' wrong text.
    ''' </summary>
    Public Shared Function DecryptString(sourceString As String, password As String) As String
        Dim rijndael As New System.Security.Cryptography.RijndaelManaged()
        Dim key As Byte(), iv As Byte()
        ' 暗号化鍵と初期化ベクタの生成
        GenerateKeyFromPassword(password, rijndael.KeySize, key, _
            rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv
        ' 復号化する文字列を Base64 デコード後、バイト配列に変換
        Dim strBytes As Byte() = System.Convert.FromBase64String( _
            sourceString)
        Dim decryptor As System.Security.Cryptography.ICryptoTransform = _
            rijndael.CreateDecryptor()
        Dim decBytes As Byte() = decryptor.TransformFinalBlock( _
            strBytes, 0, strBytes.Length)
        decryptor.Dispose()
        ' UTF-8 のバイト型配列から文字列に変換
        Return System.Text.Encoding.UTF8.GetString(decBytes)
    End Function

    ''' <summary>
    ''' Runs PBKDF2 through Rfc2898DeriveBytes with a fixed salt; the key is taken first and the IV
    ''' from the next bytes of the same stream, so changing that order, the salt or the iteration
    ''' count would make existing ciphertext undecryptable.
    ''' </summary>
    Private Shared Sub GenerateKeyFromPassword(password As String, keySize As Integer, ByRef key As Byte(), blockSize As Integer, ByRef iv As Byte())
        ' saltを作成
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("saltは必ず8バイト以上")
        ' パスワードとsaltを使用して鍵を生成
        Dim keyGenerator As System.Security.Cryptography.Rfc2898DeriveBytes =
        New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt)
        ' Set before the first GetBytes call, so both the key and the IV come from 1000
        ' iterations.
        keyGenerator.IterationCount = 1000
        ' 鍵と初期化ベクタを取得する
        key = keyGenerator.GetBytes(keySize \ 8)
        iv = keyGenerator.GetBytes(blockSize \ 8)
    End Sub
#End Region

    ''' <summary>
    ''' Stores strPW in 文字情報10 of the S_03_作業管理 row with 作業ID=62, doubling single quotes first; a
    ''' failed update shows a message box and is otherwise ignored.
    ''' </summary>
    Public Function Save_MNPW(strPW As String)
        Dim rst As Boolean
        Dim strsql As String
        strsql = "UPDATE S_03_作業管理 SET " & vbCrLf
        strsql = strsql & " 文字情報10='" & (strPW & "").Replace("'", "''") & "'" & vbCrLf
        strsql = strsql & " WHERE" & vbCrLf
        strsql = strsql & " 作業ID=62" & vbCrLf
        strsql = strsql & " " & vbCrLf

        Try
            m_clsICF.ExecQuery(strsql)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "確認")
        End Try
        Return rst
    End Function
    ''' <summary>
    ''' Returns STRING_DATA from the first matching row, or an empty string when the SYSID has no
    ''' row; query errors are not caught.
    ''' </summary>
    Public Function Get_SYSDATA(intSYSID As Integer) As String
        Get_SYSDATA = ""
        Dim strSql As String = "SELECT * FROM S_98_SYSTEMDATA "
        strSql = strSql & " WHERE "
        strSql = strSql & " SYSID=" & intSYSID

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            Dim dRow As DataRow = ds.Tables(0).Rows(0)

            Get_SYSDATA = dRow("STRING_DATA").ToString()

        End If
        ds.Dispose()
        ds = Nothing
    End Function
    ''' <summary>
    ''' A lookup first decides between UPDATE and INSERT, so each SYSID gets one row from this
    ''' method; the text passes through Get_禁則文字 first so that single quotes cannot end the SQL
    ''' literal early.
    ''' </summary>
    Public Function Save_SYSDATA(intSYSID As EN_SYSDATA, strDATA As String)
        Dim rst As Boolean = False
        Dim strSql As String = "SELECT * FROM S_98_SYSTEMDATA "
        strSql = strSql & " WHERE "
        strSql = strSql & " SYSID=" & intSYSID

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        Dim blnUpdate As Boolean = False
        If ds.Tables(0).Rows.Count > 0 Then
            blnUpdate = True
        End If
        ds.Dispose()
        ds = Nothing

        Dim str文字情報 As String
        str文字情報 = Get_禁則文字(strDATA)

        If blnUpdate = True Then
            strSql = "UPDATE S_98_SYSTEMDATA SET "
            strSql = strSql & " STRING_DATA='" & str文字情報 & "'"
            strSql = strSql & " WHERE "
            strSql = strSql & " SYSID=" & intSYSID
            Try
                m_clsICF.ExecQuery(strSql)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Save_SYSDATA")
            End Try
        Else
            strSql = " INSERT INTO S_98_SYSTEMDATA (SYSID,STRING_DATA "
            strSql = strSql & " ) VALUES ("
            strSql = strSql & intSYSID & ","
            strSql = strSql & " '" & str文字情報 & "'"

            strSql = strSql & ")"

            Try
                m_clsICF.ExecQuery(strSql)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Save_SYSDATA")
            End Try

        End If
        Return rst
    End Function
    ''' <summary>
    ''' Replaces ASCII single quotes with the full-width ’, so the result can sit between single
    ''' quotes in SQL; a Nothing strDATA throws.
    ''' </summary>
    Public Function Get_禁則文字(strDATA As String) As String
        Get_禁則文字 = ""
        Get_禁則文字 = strDATA.Replace(Chr(34), """").Replace("'", "’")

    End Function
#Region "Method"


#End Region


End Class
