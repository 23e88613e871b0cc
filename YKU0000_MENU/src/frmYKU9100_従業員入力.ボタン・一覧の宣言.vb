Partial Class frmYKU9100_従業員入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these control fields lets other parts of this partial class attach handlers
    ''' through Handles clauses, and assigning a new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lbl_Mode As System.Windows.Forms.Label
    Friend WithEvents lbl_Msg As System.Windows.Forms.Label
    Friend WithEvents btn_印刷 As System.Windows.Forms.Button
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents lbl_登録件数 As System.Windows.Forms.Label
    Friend WithEvents btn_削除 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is a GrapeCity container type rather than a standard Windows Forms panel, so code using
    ''' it depends on that library.
    ''' </summary>
    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents btn_入力取消 As System.Windows.Forms.Button
    Friend WithEvents txtx_住民税7月 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents cmb_部署 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents BalloonTip1 As GrapeCity.Win.Components.GcBalloonTip
    Friend WithEvents dgv_従業員 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_社員番号変更 As System.Windows.Forms.Button
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Grid columns are held as fields, so code can reach them directly instead of by column name
    ''' or index.
    ''' </summary>
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_部署 As System.Windows.Forms.Button
    Friend WithEvents btn_入出力 As System.Windows.Forms.Button
End Class
