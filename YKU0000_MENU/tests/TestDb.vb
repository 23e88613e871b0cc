Imports System.IO

''' <summary>
''' A fresh temp folder holding Holiday.mdb as the program writes it on first start
''' (My.Resources.Holiday), with the connection string built as the menu builds it.
''' </summary>
Friend NotInheritable Class TestDb
    Implements IDisposable

    Public ReadOnly Folder As String
    Public ReadOnly ConnectionString As String
    Public ReadOnly ICF As New cls_PelnotraCommonFunction

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "yku_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File.WriteAllBytes(Path.Combine(Folder, "Holiday.mdb"), Global.YKU0000_MENU.My.Resources.Holiday)
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Folder & "\Holiday.mdb" &
            ";Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
        ICF.ConectionString = ConnectionString
    End Sub

    ''' <summary>Company 1: 有給取得条件CD (1 本年から, 2 繰越から), 入社日基準, 8 h a day.</summary>
    Public Sub Add会社(int取得条件CD As Integer, Optional int削除済FLG As Integer = 0)
        ICF.ExecQuery("INSERT INTO M_01_会社 (会社CD,会社名称,有給取得条件CD,有給付与条件CD,有給付与方法_時間," &
                      "所定労働時間,所定労働分,削除済FLG) VALUES (1,?,?,1,1,7,30,?)", "テスト商事", int取得条件CD, int削除済FLG)
    End Sub

    Public Sub Add社員(int社員No As Integer, int入社日付 As Integer, int週日数 As Integer, int時間 As Integer, int分 As Integer)
        ICF.ExecQuery("INSERT INTO M_09_社員 (会社CD,社員No,氏名,入社日付,週所定労働日数,日所定労働時間,日所定労働分)" &
                      " VALUES (1,?,'山田',?,?,?,?)", int社員No, int入社日付, int週日数, int時間, int分)
    End Sub

    Public Sub Add有給(int社員No As Integer, int日付 As Integer, intDATA区分 As Integer, int種別CD As Integer,
                     Optional dec繰越残日数 As Decimal = 0, Optional dec本年残日数 As Decimal = 0)
        ICF.ExecQuery("INSERT INTO D_10_有給情報 (会社CD,日付,DATA区分,社員No,連番,有給種別CD,繰越残日数,本年残日数)" &
                      " VALUES (1,?,?,?,1,?,?,?)", int日付, intDATA区分, int社員No, int種別CD, dec繰越残日数, dec本年残日数)
    End Sub

    ''' <summary>
    ''' Runs body on a background thread. On an error the code under test opens a message box that
    ''' would block the run, or a loop may never end; the test then fails after 30 s and the thread
    ''' is aborted.
    ''' </summary>
    Public Shared Sub Run(body As Action)
        Dim err As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              body()
                                          Catch ex As Exception
                                              err = ex
                                          End Try
                                      End Sub)
        t.IsBackground = True
        t.Start()
        Dim blnEnded As Boolean = t.Join(30000)
        If Not blnEnded Then t.Abort()
        Assert.True(blnEnded, "blocked: a message box is open or a loop never ends")
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub
End Class
