Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The main menu made (not shown) on a TestDb, as frmYKU0000_MENU_Load would leave it for company 1: its
''' private state and methods are reached by reflection. The working directory is the TestDb's
''' folder meanwhile, where the menu writes its logs.
''' </summary>
Friend NotInheritable Class MenuDriver
    Implements IDisposable

    Private Const FLAGS As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Private ReadOnly m_strCwd As String
    Public ReadOnly Menu As frmYKU0000_MENU

    Public Sub New(db As TestDb, dteシステム日付 As Date)
        m_strCwd = Environment.CurrentDirectory
        Environment.CurrentDirectory = db.Folder
        Menu = New frmYKU0000_MENU
        ' Its start has run: showing it (the end of Shown) must not run frmYKU0000_MENU_Load again.
        GetType(Form).GetEvent("Load").RemoveEventHandler(Menu, [Delegate].CreateDelegate(GetType(EventHandler), Menu, "frmYKU0000_MENU_Load"))
        SetLocal("strConnectionString", db.ConnectionString)
        SetLocal("strMDBPath", db.Folder)
        SetLocal("int会社CD", 1)
        SetLocal("blnDemoVersion", True)
        SetLocal("dteシステム日付", dteシステム日付)
        Field("m_clsICF").ConectionString = db.ConnectionString
        Field("m_cls有給").ConnectionString = db.ConnectionString
        Field("m_cls有給").会社CD = 1
        Field("m_clsLOG").ConnectionString = db.ConnectionString
    End Sub

    Public Function Field(strName As String) As Object
        Return GetType(frmYKU0000_MENU).GetField(strName, FLAGS).GetValue(Menu)
    End Function

    Public Function Local(strName As String) As Object
        Dim boxed As Object = Field("m_Local")
        Return boxed.GetType().GetField(strName).GetValue(boxed)
    End Function

    Public Sub SetLocal(strName As String, value As Object)
        Dim f As FieldInfo = GetType(frmYKU0000_MENU).GetField("m_Local", FLAGS)
        ' ValueType, not Object: VB copies a boxed structure held in an Object variable.
        Dim boxed As ValueType = CType(f.GetValue(Menu), ValueType)
        boxed.GetType().GetField(strName).SetValue(boxed, value)
        f.SetValue(Menu, boxed)
    End Sub

    ''' <summary>Calls a private method of obj (the menu by default).</summary>
    Public Function [Call](strName As String, ParamArray args() As Object) As Object
        Return CallOn(Menu, strName, args)
    End Function

    Public Shared Function CallOn(obj As Object, strName As String, ParamArray args() As Object) As Object
        Try
            Return obj.GetType().GetMethod(strName, FLAGS).Invoke(obj, args)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>The list's cell text by row and column.</summary>
    Public Function Cell(intRow As Integer, intCol As Integer) As String
        Return Menu.spd_Info.ActiveSheet.GetText(intRow, intCol)
    End Function

    Private Shared ReadOnly s_fldLoaded As FieldInfo = GetType(Form).GetField("is_loaded", FLAGS)

    ''' <summary>
    ''' Runs body on a background thread while this thread answers each form the body opens (a
    ''' modal dialog or message box) with answer, on the form's own thread. answer returns False to stop
    ''' the body there: its thread is aborted while the form is still open.
    ''' </summary>
    Public Shared Sub RunAnswering(body As Action, answer As Func(Of Form, Boolean))
        Dim err As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              body()
                                          Catch ex As Threading.ThreadAbortException
                                              Threading.Thread.ResetAbort()
                                          Catch ex As Exception
                                              err = ex
                                          End Try
                                      End Sub)
        t.IsBackground = True
        t.Start()
        ' Forms left open by an earlier body whose thread was aborted are not answered.
        Dim seen As New HashSet(Of Form)
        SyncLock Application.OpenForms
            seen.UnionWith(Application.OpenForms.Cast(Of Form))
        End SyncLock
        Dim dteEnd As Date = Now.AddSeconds(30)
        Do Until t.Join(100)
            Assert.True(Now < dteEnd, "blocked: a dialog is open")
            Dim forms As Form()
            SyncLock Application.OpenForms
                forms = Application.OpenForms.Cast(Of Form).ToArray
            End SyncLock
            For Each frm As Form In forms
                If frm.Visible AndAlso frm.Modal AndAlso seen.Contains(frm) = False Then
                    ' Mono shows a modal form before its Load, and runs this call when Load lets
                    ' messages through: a form is answered once its Load is done (Mono's is_loaded).
                    Dim blnGoOn As Boolean = True
                    Dim blnLoaded As Boolean = True
                    frm.Invoke(New MethodInvoker(Sub()
                                                     blnLoaded = s_fldLoaded Is Nothing OrElse CBool(s_fldLoaded.GetValue(frm))
                                                     If blnLoaded Then blnGoOn = answer(frm)
                                                 End Sub))
                    If blnLoaded Then seen.Add(frm)
                    If blnGoOn = False Then
                        t.Abort()
                        t.Join(10000)
                        Exit Do
                    End If
                End If
            Next
        Loop
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>Closes a modal message box or dialog with the given result.</summary>
    Public Shared Function Close(frm As Form, Optional result As DialogResult = DialogResult.OK) As Boolean
        frm.DialogResult = result
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Dispose()
        Environment.CurrentDirectory = m_strCwd
    End Sub
End Class
