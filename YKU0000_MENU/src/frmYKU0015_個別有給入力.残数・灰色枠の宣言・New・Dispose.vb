' Declares the fields of a Windows Forms form whose labels are named for previous-month remaining
' days and hours, the month's grant, days used, and remaining paid leave. The form also holds a
' GrapeCity combo box with its drop-down button, an input-cancel button, grey picture boxes
' numbered 1 to 42, and text columns for a data grid. The controls are declared WithEvents so
' event handlers in the class can attach to them through Handles clauses. The constructor creates
' three helper objects and only then calls InitializeComponent. Dispose releases the designer's
' component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmYKU0015_個別有給入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb_Day2 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lbl_前月残数Title As System.Windows.Forms.Label
    Friend WithEvents lbl_前月残時間 As System.Windows.Forms.Label
    Friend WithEvents lbl_前月残日数 As System.Windows.Forms.Label
    Friend WithEvents label99 As System.Windows.Forms.Label
    Friend WithEvents lbl_当月付与数 As System.Windows.Forms.Label
    Friend WithEvents lbl_使用日数 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_有給残日数 As System.Windows.Forms.Label
    Friend WithEvents lbl_有給残時間 As System.Windows.Forms.Label
    Friend WithEvents lbl_有給残時間Title As System.Windows.Forms.Label
    Friend WithEvents btn_入力取消 As System.Windows.Forms.Button
    ''' <summary>
    ''' The forty-two picture boxes, pic_Gray1 through pic_Gray42, are declared out of numeric
    ''' order, so code that needs one by number should use its name rather than its position in this
    ''' list.
    ''' </summary>
    Friend WithEvents pic_Gray20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray28 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray27 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray34 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray35 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray42 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray41 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray40 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray33 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray30 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray37 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray39 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray32 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray26 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray8 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray36 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray31 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray38 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray9 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray29 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Gray2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These are grid column fields; the daily scheduled working time is split into an hours column
    ''' and a separate minutes column.
    ''' </summary>
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 初回時前回付与日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 最新付与日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 初回付与日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 次回付与日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日所定労働時間 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日所定労働分 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Const CN_APPNAME As String = "有給管理君"

    ''' <summary>
    ''' Per-form working state; the helper objects below are created once in New and live as long as
    ''' the form.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As cls_PelnotraCommonFunction
    Private m_cls有給 As cls_有給管理
    Private m_cls会社 As cls_YKU会社

    Public Sub New()
        ' The helpers are built before InitializeComponent so they already exist if a WithEvents
        ' handler fires while the designer code sets control properties.
        m_clsICF = New cls_PelnotraCommonFunction
        m_cls有給 = New cls_有給管理
        m_cls会社 = New cls_YKU会社
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose call, when disposing is True.
            ' On the finalizer path, managed objects are left alone, and components stays Nothing
            ' if no designer components were added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call sits in Finally so the base form is still disposed if releasing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
