' Declares the controls, constants and helper objects of a Windows Forms data-entry form, together
' with its constructor and disposal. Most inputs are GrapeCity Interop Edit, Number and
' ClassicComboBox controls, and each date is entered through separate year, month and day combo
' boxes. The helper objects are created with each form instance, so every open form holds its own
' set. The constructor calls InitializeComponent, and Dispose releases the designer's components
' container before handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmYKU9100_従業員入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets handler methods bound with Handles clauses attach
    ''' automatically whenever the field is assigned a control instance.
    ''' </summary>
    Private WithEvents txt_KANA As GrapeCity.Win.Input.Interop.Edit
    Private WithEvents Ime1 As GrapeCity.Win.Input.Interop.Ime
    Private WithEvents txt_氏名 As GrapeCity.Win.Input.Interop.Edit
    Private WithEvents txt_社員番号 As GrapeCity.Win.Input.Interop.Number
    Private WithEvents cmb_性別 As GrapeCity.Win.Input.Interop.ClassicComboBox
    ''' <summary>
    ''' cmb_生年月日 splits one date across three combo boxes, so a full date value spans the year,
    ''' month and day selections together.
    ''' </summary>
    Private WithEvents cmb_生年月日_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_生年月日_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_生年月日_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cmb_入社日付 and cmb_退職日付 triplets follow the same year/month/day split, with their fields
    ''' declared interleaved rather than grouped per date.
    ''' </summary>
    Private WithEvents cmb_入社日付_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_退職日付_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_入社日付_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_退職日付_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_退職日付_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents cmb_入社日付_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents txt_役職 As GrapeCity.Win.Input.Interop.Edit
    Private WithEvents cmb_勤務形態 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents txt_初期時_使用時間 As GrapeCity.Win.Input.Interop.Number
    Private WithEvents txt_初期時_前回付与日数 As GrapeCity.Win.Input.Interop.Number
    Private WithEvents txt_初期時_繰越時間 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents lbl_初回付与日 As System.Windows.Forms.Label
    Friend WithEvents lbl_次回付与日 As System.Windows.Forms.Label
    Friend WithEvents lbl_前回付与日1 As System.Windows.Forms.Label
    Private WithEvents cmb_週所定労働日数 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Private WithEvents txt_初期時_使用日数 As GrapeCity.Win.Input.Interop.Number
    Private WithEvents txt_初期時_繰越日数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents lbl_日所定労働分_単位 As System.Windows.Forms.Label
    Private WithEvents txt_日所定労働分 As GrapeCity.Win.Input.Interop.Number
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents txt_日所定労働時間 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents lbl_前回付与日2 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Chk_退職表示 As System.Windows.Forms.CheckBox
    Friend WithEvents btn_付与日数計算 As System.Windows.Forms.Button
    Friend WithEvents lbl_回数 As System.Windows.Forms.Label
    Friend WithEvents btn_LOG As Button
    Friend WithEvents lbl_自動付与状態 As Label

    'ロジュール定数
    Private Const CN_APPNAME As String = "有給管理君"
    Private Const CN_初年度翌年月 As Integer = 12

    'モジュール変数
    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' These helpers are initialized at their declarations, so they already exist when the
    ''' constructor body runs.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsINPUT As New cls_InputMAN
    Private m_clsLog As New cls_Log
    Private m_cls会社 As New cls_YKU会社
    Private m_cls有給 As New cls_有給管理

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose still runs even if disposing the components
        ' container throws.
        Try
            ' When disposing is False, as on the finalizer path, the components container is left
            ' alone and only the base class cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
