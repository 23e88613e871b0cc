''' <summary>
''' 会社選択: lists the registered companies (M_01_会社, 会社CD > 0); OK with the chosen one in
''' 選択会社CD / 選択会社名. At the start (起動FLG) the cancel button ends the program.
''' </summary>
Public Class frmYKU0004_会社選択
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the inputs and the choice that the caller reads after the dialog closes.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim bln起動FLG As Boolean
        Dim int選択会社CD As Integer
        Dim str選択会社名 As String
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction
    Friend WithEvents lst_会社 As New ListBox
    Friend WithEvents btn_選択 As New Button
    Friend WithEvents btn_閉じる As New Button

    Public Sub New()
        Me.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "会社選択"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(400, 330)
        lst_会社.SetBounds(10, 10, 380, 260)
        btn_選択.SetBounds(170, 280, 105, 35)
        btn_選択.Text = "選択"
        btn_閉じる.SetBounds(285, 280, 105, 35)
        btn_閉じる.Text = "閉じる"
        Me.Controls.AddRange(New Control() {lst_会社, btn_選択, btn_閉じる})
        Me.AcceptButton = btn_選択
        Me.CancelButton = btn_閉じる
    End Sub

    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property
    ''' <summary>起動時の選択（閉じるとプログラムを終了する）</summary>
    Public WriteOnly Property 起動FLG As Boolean
        Set(value As Boolean)
            m_Local.bln起動FLG = value
        End Set
    End Property
    Public ReadOnly Property 選択会社CD As Integer
        Get
            Return m_Local.int選択会社CD
        End Get
    End Property
    Public ReadOnly Property 選択会社名 As String
        Get
            Return m_Local.str選択会社名
        End Get
    End Property

    Private Sub frmYKU0004_会社選択_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Read only once, at Load, so 起動FLG must be set before ShowDialog. The form itself only
        ' returns Cancel; ending the program is up to the caller.
        If m_Local.bln起動FLG Then btn_閉じる.Text = "終了"
        ' Leaves out deleted companies and 会社CD 0 or below, and sorts by code.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT 会社CD,会社名称 FROM M_01_会社 WHERE 削除済FLG=0 AND 会社CD>0 ORDER BY 会社CD", "t_Tmp")
        ' DisplayMember and ValueMember are set before DataSource, so the list shows names and
        ' returns codes from the start.
        lst_会社.DisplayMember = "会社名称"
        lst_会社.ValueMember = "会社CD"
        lst_会社.DataSource = ds.Tables(0)
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the list. With no selection, or an empty list, nothing
    ''' happens and the dialog stays open.
    ''' </summary>
    Private Sub btn_選択_Click(sender As Object, e As EventArgs) Handles btn_選択.Click, lst_会社.DoubleClick
        If lst_会社.SelectedIndex < 0 Then Exit Sub
        ' SelectedValue gives 会社CD through ValueMember; Text gives the displayed 会社名称.
        m_Local.int選択会社CD = CInt(lst_会社.SelectedValue)
        m_Local.str選択会社名 = lst_会社.Text
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        ' After Cancel, 選択会社CD keeps its default 0 and 選択会社名 stays Nothing.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
