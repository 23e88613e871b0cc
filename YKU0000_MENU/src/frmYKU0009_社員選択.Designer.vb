<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYKU0009_社員選択
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgv_社員選択 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.社員No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_タイトル = New System.Windows.Forms.Label()
        Me.btn_終了 = New System.Windows.Forms.Button()
        Me.btn_確定 = New System.Windows.Forms.Button()
        CType(Me.dgv_社員選択, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_社員選択
        '
        Me.dgv_社員選択.AllowUserToAddRows = False
        Me.dgv_社員選択.AllowUserToDeleteRows = False
        Me.dgv_社員選択.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgv_社員選択.ColumnHeadersHeight = 30
        Me.dgv_社員選択.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn13, Me.社員No, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn50})
        Me.dgv_社員選択.EnableHeadersVisualStyles = False
        Me.dgv_社員選択.Location = New System.Drawing.Point(0, 49)
        Me.dgv_社員選択.Name = "dgv_社員選択"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_社員選択.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgv_社員選択.RowHeadersVisible = False
        Me.dgv_社員選択.RowHeadersWidth = 35
        Me.dgv_社員選択.RowTemplate.Height = 40
        Me.dgv_社員選択.Size = New System.Drawing.Size(628, 352)
        Me.dgv_社員選択.TabIndex = 684
        '
        'DataGridViewButtonColumn13
        '
        Me.DataGridViewButtonColumn13.HeaderText = "　"
        Me.DataGridViewButtonColumn13.Name = "DataGridViewButtonColumn13"
        Me.DataGridViewButtonColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewButtonColumn13.Width = 50
        '
        '社員No
        '
        DataGridViewCellStyle26.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.社員No.DefaultCellStyle = DataGridViewCellStyle26
        Me.社員No.HeaderText = "社員No"
        Me.社員No.Name = "社員No"
        Me.社員No.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle27.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn14.HeaderText = "氏名"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 200
        '
        'DataGridViewTextBoxColumn50
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn50.HeaderText = "カナ"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn50.Width = 200
        '
        'lbl_タイトル
        '
        Me.lbl_タイトル.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.lbl_タイトル.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_タイトル.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_タイトル.ForeColor = System.Drawing.Color.Black
        Me.lbl_タイトル.Location = New System.Drawing.Point(0, 0)
        Me.lbl_タイトル.Name = "lbl_タイトル"
        Me.lbl_タイトル.Size = New System.Drawing.Size(247, 46)
        Me.lbl_タイトル.TabIndex = 685
        Me.lbl_タイトル.Text = "社員選択"
        Me.lbl_タイトル.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_終了
        '
        Me.btn_終了.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btn_終了.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_終了.Location = New System.Drawing.Point(460, 407)
        Me.btn_終了.Name = "btn_終了"
        Me.btn_終了.Size = New System.Drawing.Size(171, 50)
        Me.btn_終了.TabIndex = 687
        Me.btn_終了.Text = "閉じる"
        Me.btn_終了.UseVisualStyleBackColor = True
        '
        'btn_確定
        '
        Me.btn_確定.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btn_確定.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_確定.Location = New System.Drawing.Point(283, 407)
        Me.btn_確定.Name = "btn_確定"
        Me.btn_確定.Size = New System.Drawing.Size(171, 50)
        Me.btn_確定.TabIndex = 686
        Me.btn_確定.Text = "確定"
        Me.btn_確定.UseVisualStyleBackColor = True
        '
        'frmYKU0009_社員選択
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 461)
        Me.Controls.Add(Me.btn_終了)
        Me.Controls.Add(Me.btn_確定)
        Me.Controls.Add(Me.lbl_タイトル)
        Me.Controls.Add(Me.dgv_社員選択)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmYKU0009_社員選択"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "社員選択"
        CType(Me.dgv_社員選択, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgv_社員選択 As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_タイトル As System.Windows.Forms.Label
    Friend WithEvents btn_終了 As System.Windows.Forms.Button
    Friend WithEvents btn_確定 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewButtonColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 社員No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
