<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYKU0911_有給管理設定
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYKU0911_有給管理設定))
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType12 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType13 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType14 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType15 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType16 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType17 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType18 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType19 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType20 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType21 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType22 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType23 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType24 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType25 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType26 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType27 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType28 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType29 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType30 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType31 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType32 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType33 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType34 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType35 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.spd_Info = New FarPoint.Win.Spread.FpSpread()
        Me.spd_Info_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.spd_Info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_Info_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 26.25!)
        Me.btn_閉じる.Image = CType(resources.GetObject("btn_閉じる.Image"), System.Drawing.Image)
        Me.btn_閉じる.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_閉じる.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_閉じる.Location = New System.Drawing.Point(710, 624)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(150, 40)
        Me.btn_閉じる.TabIndex = 3
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'btn_登録
        '
        Me.btn_登録.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 26.25!)
        Me.btn_登録.Image = CType(resources.GetObject("btn_登録.Image"), System.Drawing.Image)
        Me.btn_登録.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_登録.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_登録.Location = New System.Drawing.Point(554, 624)
        Me.btn_登録.Name = "btn_登録"
        Me.btn_登録.Size = New System.Drawing.Size(150, 40)
        Me.btn_登録.TabIndex = 2
        Me.btn_登録.UseVisualStyleBackColor = True
        Me.btn_登録.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 26)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "付与する有給"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 520)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(868, 32)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "※週所定労働日数が4日以下かつ週所定労働時間が30時間未満の場合"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spd_Info
        '
        Me.spd_Info.AccessibleDescription = "spd_Info, Sheet1, Row 0, Column 0, 6ヶ月"
        Me.spd_Info.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom _
            Or System.Windows.Forms.AnchorStyles.Left _
            Or System.Windows.Forms.AnchorStyles.Right
        Me.spd_Info.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_Info.Location = New System.Drawing.Point(4, 47)
        Me.spd_Info.Name = "spd_Info"
        Me.spd_Info.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spd_Info_Sheet1})
        Me.spd_Info.Size = New System.Drawing.Size(868, 470)
        Me.spd_Info.TabIndex = 82
        Me.spd_Info.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Fixed
        Me.spd_Info.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_Info.SetViewportLeftColumn(0, 0, 4)
        Me.spd_Info.SetActiveViewport(0, 0, -1)
        '
        'spd_Info_Sheet1
        '
        Me.spd_Info_Sheet1.Reset()
        Me.spd_Info_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.spd_Info_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_Info_Sheet1.ColumnCount = 6
        Me.spd_Info_Sheet1.ColumnHeader.RowCount = 3
        Me.spd_Info_Sheet1.RowCount = 7
        Me.spd_Info_Sheet1.AlternatingRows.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 0).Value = "6ヶ月"
        Me.spd_Info_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 50.0R
        NumberCellType1.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 1).CellType = NumberCellType1
        Me.spd_Info_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(0, 1).Value = 10.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 50.0R
        NumberCellType2.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 2).CellType = NumberCellType2
        Me.spd_Info_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(0, 2).Value = 7.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType3.DecimalPlaces = 0
        NumberCellType3.MaximumValue = 50.0R
        NumberCellType3.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 3).CellType = NumberCellType3
        Me.spd_Info_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(0, 3).Value = 5.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType4.DecimalPlaces = 0
        NumberCellType4.MaximumValue = 50.0R
        NumberCellType4.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 4).CellType = NumberCellType4
        Me.spd_Info_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(0, 4).Value = 3.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType5.DecimalPlaces = 0
        NumberCellType5.MaximumValue = 50.0R
        NumberCellType5.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 5).CellType = NumberCellType5
        Me.spd_Info_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(0, 5).Value = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(1, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 0).Value = "1年6ヶ月"
        Me.spd_Info_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType6.DecimalPlaces = 0
        NumberCellType6.MaximumValue = 50.0R
        NumberCellType6.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 1).CellType = NumberCellType6
        Me.spd_Info_Sheet1.Cells.Get(1, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(1, 1).Value = 11.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType7.DecimalPlaces = 0
        NumberCellType7.MaximumValue = 50.0R
        NumberCellType7.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 2).CellType = NumberCellType7
        Me.spd_Info_Sheet1.Cells.Get(1, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(1, 2).Value = 8.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType8.DecimalPlaces = 0
        NumberCellType8.MaximumValue = 50.0R
        NumberCellType8.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 3).CellType = NumberCellType8
        Me.spd_Info_Sheet1.Cells.Get(1, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(1, 3).Value = 6.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType9.DecimalPlaces = 0
        NumberCellType9.MaximumValue = 50.0R
        NumberCellType9.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 4).CellType = NumberCellType9
        Me.spd_Info_Sheet1.Cells.Get(1, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(1, 4).Value = 4.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType10.DecimalPlaces = 0
        NumberCellType10.MaximumValue = 50.0R
        NumberCellType10.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 5).CellType = NumberCellType10
        Me.spd_Info_Sheet1.Cells.Get(1, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(1, 5).Value = 2.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(2, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 0).Value = "2年6ヶ月"
        Me.spd_Info_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType11.DecimalPlaces = 0
        NumberCellType11.MaximumValue = 50.0R
        NumberCellType11.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 1).CellType = NumberCellType11
        Me.spd_Info_Sheet1.Cells.Get(2, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(2, 1).Value = 12.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType12.DecimalPlaces = 0
        NumberCellType12.MaximumValue = 50.0R
        NumberCellType12.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 2).CellType = NumberCellType12
        Me.spd_Info_Sheet1.Cells.Get(2, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(2, 2).Value = 9.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType13.DecimalPlaces = 0
        NumberCellType13.MaximumValue = 50.0R
        NumberCellType13.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 3).CellType = NumberCellType13
        Me.spd_Info_Sheet1.Cells.Get(2, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(2, 3).Value = 6.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType14.DecimalPlaces = 0
        NumberCellType14.MaximumValue = 50.0R
        NumberCellType14.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 4).CellType = NumberCellType14
        Me.spd_Info_Sheet1.Cells.Get(2, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(2, 4).Value = 4.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType15.DecimalPlaces = 0
        NumberCellType15.MaximumValue = 50.0R
        NumberCellType15.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 5).CellType = NumberCellType15
        Me.spd_Info_Sheet1.Cells.Get(2, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(2, 5).Value = 2.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(3, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 0).Value = "3年6ヶ月"
        Me.spd_Info_Sheet1.Cells.Get(3, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType16.DecimalPlaces = 0
        NumberCellType16.MaximumValue = 50.0R
        NumberCellType16.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 1).CellType = NumberCellType16
        Me.spd_Info_Sheet1.Cells.Get(3, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(3, 1).Value = 14.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType17.DecimalPlaces = 0
        NumberCellType17.MaximumValue = 50.0R
        NumberCellType17.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 2).CellType = NumberCellType17
        Me.spd_Info_Sheet1.Cells.Get(3, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(3, 2).Value = 10.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType18.DecimalPlaces = 0
        NumberCellType18.MaximumValue = 50.0R
        NumberCellType18.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 3).CellType = NumberCellType18
        Me.spd_Info_Sheet1.Cells.Get(3, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(3, 3).Value = 8.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType19.DecimalPlaces = 0
        NumberCellType19.MaximumValue = 50.0R
        NumberCellType19.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 4).CellType = NumberCellType19
        Me.spd_Info_Sheet1.Cells.Get(3, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(3, 4).Value = 5.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType20.DecimalPlaces = 0
        NumberCellType20.MaximumValue = 50.0R
        NumberCellType20.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 5).CellType = NumberCellType20
        Me.spd_Info_Sheet1.Cells.Get(3, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(3, 5).Value = 2.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(4, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 0).Value = "4年6ヶ月"
        Me.spd_Info_Sheet1.Cells.Get(4, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType21.DecimalPlaces = 0
        NumberCellType21.MaximumValue = 50.0R
        NumberCellType21.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 1).CellType = NumberCellType21
        Me.spd_Info_Sheet1.Cells.Get(4, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(4, 1).Value = 16.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType22.DecimalPlaces = 0
        NumberCellType22.MaximumValue = 50.0R
        NumberCellType22.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 2).CellType = NumberCellType22
        Me.spd_Info_Sheet1.Cells.Get(4, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(4, 2).Value = 12.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType23.DecimalPlaces = 0
        NumberCellType23.MaximumValue = 50.0R
        NumberCellType23.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 3).CellType = NumberCellType23
        Me.spd_Info_Sheet1.Cells.Get(4, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(4, 3).Value = 9.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType24.DecimalPlaces = 0
        NumberCellType24.MaximumValue = 50.0R
        NumberCellType24.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 4).CellType = NumberCellType24
        Me.spd_Info_Sheet1.Cells.Get(4, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(4, 4).Value = 6.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType25.DecimalPlaces = 0
        NumberCellType25.MaximumValue = 50.0R
        NumberCellType25.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 5).CellType = NumberCellType25
        Me.spd_Info_Sheet1.Cells.Get(4, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(4, 5).Value = 3.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(5, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 0).Value = "5年6ヶ月"
        Me.spd_Info_Sheet1.Cells.Get(5, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType26.DecimalPlaces = 0
        NumberCellType26.MaximumValue = 50.0R
        NumberCellType26.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 1).CellType = NumberCellType26
        Me.spd_Info_Sheet1.Cells.Get(5, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(5, 1).Value = 18.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType27.DecimalPlaces = 0
        NumberCellType27.MaximumValue = 50.0R
        NumberCellType27.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 2).CellType = NumberCellType27
        Me.spd_Info_Sheet1.Cells.Get(5, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(5, 2).Value = 13.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType28.DecimalPlaces = 0
        NumberCellType28.MaximumValue = 50.0R
        NumberCellType28.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 3).CellType = NumberCellType28
        Me.spd_Info_Sheet1.Cells.Get(5, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(5, 3).Value = 10.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType29.DecimalPlaces = 0
        NumberCellType29.MaximumValue = 50.0R
        NumberCellType29.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 4).CellType = NumberCellType29
        Me.spd_Info_Sheet1.Cells.Get(5, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(5, 4).Value = 6.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType30.DecimalPlaces = 0
        NumberCellType30.MaximumValue = 50.0R
        NumberCellType30.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 5).CellType = NumberCellType30
        Me.spd_Info_Sheet1.Cells.Get(5, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(5, 5).Value = 3.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.spd_Info_Sheet1.Cells.Get(6, 0).Font = New System.Drawing.Font("メイリオ", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 0).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 0).Value = "6年6ヶ月～"
        Me.spd_Info_Sheet1.Cells.Get(6, 1).BackColor = System.Drawing.Color.Snow
        NumberCellType31.DecimalPlaces = 0
        NumberCellType31.MaximumValue = 50.0R
        NumberCellType31.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 1).CellType = NumberCellType31
        Me.spd_Info_Sheet1.Cells.Get(6, 1).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 1).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(6, 1).Value = 20.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 2).BackColor = System.Drawing.Color.Snow
        NumberCellType32.DecimalPlaces = 0
        NumberCellType32.MaximumValue = 50.0R
        NumberCellType32.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 2).CellType = NumberCellType32
        Me.spd_Info_Sheet1.Cells.Get(6, 2).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 2).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(6, 2).Value = 15.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 3).BackColor = System.Drawing.Color.Snow
        NumberCellType33.DecimalPlaces = 0
        NumberCellType33.MaximumValue = 50.0R
        NumberCellType33.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 3).CellType = NumberCellType33
        Me.spd_Info_Sheet1.Cells.Get(6, 3).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 3).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(6, 3).Value = 11.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 4).BackColor = System.Drawing.Color.Snow
        NumberCellType34.DecimalPlaces = 0
        NumberCellType34.MaximumValue = 50.0R
        NumberCellType34.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 4).CellType = NumberCellType34
        Me.spd_Info_Sheet1.Cells.Get(6, 4).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 4).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(6, 4).Value = 7.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 5).BackColor = System.Drawing.Color.Snow
        NumberCellType35.DecimalPlaces = 0
        NumberCellType35.MaximumValue = 50.0R
        NumberCellType35.MinimumValue = 1.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 5).CellType = NumberCellType35
        Me.spd_Info_Sheet1.Cells.Get(6, 5).Font = New System.Drawing.Font("メイリオ", 18.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 5).Locked = False
        Me.spd_Info_Sheet1.Cells.Get(6, 5).Value = 3.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "勤続年数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 5
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "所定労働日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 1).Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "正社員・パート"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).ColumnSpan = 4
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "パート（※）"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "1日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "2日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "3日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 1).Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 1).Value = "（週5日）"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 2).Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 2).Value = "週4日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間169日～216日)"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 3).Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 3).Value = "週3日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間121日～168日)"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 4).Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 4).Value = "週2日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間73日～120日)"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 5).Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 5).Value = "週1日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間48日～72日)"
        Me.spd_Info_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.spd_Info_Sheet1.ColumnHeader.Rows.Get(1).Height = 30.0!
        Me.spd_Info_Sheet1.ColumnHeader.Rows.Get(2).Height = 50.0!
        Me.spd_Info_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.spd_Info_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(0).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(0).Width = 150.0!
        Me.spd_Info_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.spd_Info_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(1).Label = "（週5日）"
        Me.spd_Info_Sheet1.Columns.Get(1).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(1).Width = 140.0!
        Me.spd_Info_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.spd_Info_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(2).Label = "週4日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間169日～216日)"
        Me.spd_Info_Sheet1.Columns.Get(2).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(2).Width = 140.0!
        Me.spd_Info_Sheet1.Columns.Get(3).CellType = TextCellType4
        Me.spd_Info_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(3).Label = "週3日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間121日～168日)"
        Me.spd_Info_Sheet1.Columns.Get(3).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(3).Width = 140.0!
        Me.spd_Info_Sheet1.Columns.Get(4).CellType = TextCellType5
        Me.spd_Info_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(4).Label = "週2日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間73日～120日)"
        Me.spd_Info_Sheet1.Columns.Get(4).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(4).Width = 140.0!
        Me.spd_Info_Sheet1.Columns.Get(5).CellType = TextCellType6
        Me.spd_Info_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(5).Label = "週1日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(年間48日～72日)"
        Me.spd_Info_Sheet1.Columns.Get(5).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(5).Width = 140.0!
        Me.spd_Info_Sheet1.FrozenColumnCount = 4
        Me.spd_Info_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spd_Info_Sheet1.RowHeader.Visible = False
        Me.spd_Info_Sheet1.Rows.Get(0).Height = 50.0!
        Me.spd_Info_Sheet1.Rows.Get(1).Height = 50.0!
        Me.spd_Info_Sheet1.Rows.Get(2).Height = 50.0!
        Me.spd_Info_Sheet1.Rows.Get(3).Height = 50.0!
        Me.spd_Info_Sheet1.Rows.Get(4).Height = 50.0!
        Me.spd_Info_Sheet1.Rows.Get(5).Height = 50.0!
        Me.spd_Info_Sheet1.Rows.Get(6).Height = 50.0!
        Me.spd_Info_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd_Info_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmYKU0911_有給管理設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(884, 667)
        Me.Controls.Add(Me.spd_Info)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_閉じる)
        Me.Controls.Add(Me.btn_登録)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmYKU0911_有給管理設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "有給付与日数"
        CType(Me.spd_Info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_Info_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents spd_Info As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spd_Info_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
