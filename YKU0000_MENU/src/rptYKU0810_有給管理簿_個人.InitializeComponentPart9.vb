Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptYKU0810_有給管理簿_個人))
        Me.TextBox423.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox423.Text = "99"
        Me.TextBox423.Top = 5.175196!
        Me.TextBox423.Width = 0.2795276!
        '
        'TextBox424
        '
        Me.TextBox424.DataField = "DATA12_7"
        Me.TextBox424.Height = 0.3149606!
        Me.TextBox424.Left = 2.943703!
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.OutputFormat = resources.GetString("TextBox424.OutputFormat")
        Me.TextBox424.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox424.Text = "99"
        Me.TextBox424.Top = 5.175196!
        Me.TextBox424.Width = 0.2795276!
        '
        'TextBox425
        '
        Me.TextBox425.DataField = "DATA12_18"
        Me.TextBox425.Height = 0.3149606!
        Me.TextBox425.Left = 6.018506!
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.OutputFormat = resources.GetString("TextBox425.OutputFormat")
        Me.TextBox425.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox425.Text = "99"
        Me.TextBox425.Top = 5.175196!
        Me.TextBox425.Width = 0.2795276!
        '
        'TextBox426
        '
        Me.TextBox426.DataField = "DATA12_17"
        Me.TextBox426.Height = 0.3149606!
        Me.TextBox426.Left = 5.738981!
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.OutputFormat = resources.GetString("TextBox426.OutputFormat")
        Me.TextBox426.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox426.Text = "99"
        Me.TextBox426.Top = 5.175196!
        Me.TextBox426.Width = 0.2795276!
        '
        'TextBox427
        '
        Me.TextBox427.DataField = "DATA12_16"
        Me.TextBox427.Height = 0.3149606!
        Me.TextBox427.Left = 5.459455!
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.OutputFormat = resources.GetString("TextBox427.OutputFormat")
        Me.TextBox427.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox427.Text = "99"
        Me.TextBox427.Top = 5.175196!
        Me.TextBox427.Width = 0.2795276!
        '
        'TextBox428
        '
        Me.TextBox428.DataField = "DATA12_15"
        Me.TextBox428.Height = 0.3149606!
        Me.TextBox428.Left = 5.179927!
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.OutputFormat = resources.GetString("TextBox428.OutputFormat")
        Me.TextBox428.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox428.Text = "99"
        Me.TextBox428.Top = 5.175196!
        Me.TextBox428.Width = 0.2795276!
        '
        'TextBox429
        '
        Me.TextBox429.DataField = "DATA12_14"
        Me.TextBox429.Height = 0.3149606!
        Me.TextBox429.Left = 4.900399!
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.OutputFormat = resources.GetString("TextBox429.OutputFormat")
        Me.TextBox429.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox429.Text = "99"
        Me.TextBox429.Top = 5.175196!
        Me.TextBox429.Width = 0.2795276!
        '
        'TextBox430
        '
        Me.TextBox430.DataField = "DATA12_13"
        Me.TextBox430.Height = 0.3149606!
        Me.TextBox430.Left = 4.620872!
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.OutputFormat = resources.GetString("TextBox430.OutputFormat")
        Me.TextBox430.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox430.Text = "99"
        Me.TextBox430.Top = 5.175196!
        Me.TextBox430.Width = 0.2795276!
        '
        'TextBox431
        '
        Me.TextBox431.DataField = "DATA12_24"
        Me.TextBox431.Height = 0.3149606!
        Me.TextBox431.Left = 7.695674!
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.OutputFormat = resources.GetString("TextBox431.OutputFormat")
        Me.TextBox431.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox431.Text = "99"
        Me.TextBox431.Top = 5.175196!
        Me.TextBox431.Width = 0.2795276!
        '
        'TextBox432
        '
        Me.TextBox432.DataField = "DATA12_23"
        Me.TextBox432.Height = 0.3149606!
        Me.TextBox432.Left = 7.416145!
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.OutputFormat = resources.GetString("TextBox432.OutputFormat")
        Me.TextBox432.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox432.Text = "99"
        Me.TextBox432.Top = 5.175196!
        Me.TextBox432.Width = 0.2795276!
        '
        'TextBox433
        '
        Me.TextBox433.DataField = "DATA12_22"
        Me.TextBox433.Height = 0.3149606!
        Me.TextBox433.Left = 7.136619!
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.OutputFormat = resources.GetString("TextBox433.OutputFormat")
        Me.TextBox433.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox433.Text = "99"
        Me.TextBox433.Top = 5.175196!
        Me.TextBox433.Width = 0.2795276!
        '
        'TextBox434
        '
        Me.TextBox434.DataField = "DATA12_21"
        Me.TextBox434.Height = 0.3149606!
        Me.TextBox434.Left = 6.857093!
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.OutputFormat = resources.GetString("TextBox434.OutputFormat")
        Me.TextBox434.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox434.Text = "99"
        Me.TextBox434.Top = 5.175196!
        Me.TextBox434.Width = 0.2795276!
        '
        'TextBox435
        '
        Me.TextBox435.DataField = "DATA12_20"
        Me.TextBox435.Height = 0.3149606!
        Me.TextBox435.Left = 6.577562!
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.OutputFormat = resources.GetString("TextBox435.OutputFormat")
        Me.TextBox435.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox435.Text = "99"
        Me.TextBox435.Top = 5.175196!
        Me.TextBox435.Width = 0.2795276!
        '
        'TextBox436
        '
        Me.TextBox436.DataField = "DATA12_19"
        Me.TextBox436.Height = 0.3149606!
        Me.TextBox436.Left = 6.298038!
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.OutputFormat = resources.GetString("TextBox436.OutputFormat")
        Me.TextBox436.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox436.Text = "99"
        Me.TextBox436.Top = 5.175196!
        Me.TextBox436.Width = 0.2795276!
        '
        'TextBox437
        '
        Me.TextBox437.DataField = "DATA12_25"
        Me.TextBox437.Height = 0.3149606!
        Me.TextBox437.Left = 7.975204!
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.OutputFormat = resources.GetString("TextBox437.OutputFormat")
        Me.TextBox437.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox437.Text = "99"
        Me.TextBox437.Top = 5.175196!
        Me.TextBox437.Width = 0.2795276!
        '
        'TextBox439
        '
        Me.TextBox439.DataField = "DATA12_30"
        Me.TextBox439.Height = 0.3149606!
        Me.TextBox439.Left = 9.372835!
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.OutputFormat = resources.GetString("TextBox439.OutputFormat")
        Me.TextBox439.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox439.Text = "99"
        Me.TextBox439.Top = 5.175196!
        Me.TextBox439.Width = 0.2795276!
        '
        'TextBox440
        '
        Me.TextBox440.DataField = "DATA12_29"
        Me.TextBox440.Height = 0.3149606!
        Me.TextBox440.Left = 9.093321!
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.OutputFormat = resources.GetString("TextBox440.OutputFormat")
        Me.TextBox440.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox440.Text = "99"
        Me.TextBox440.Top = 5.175196!
        Me.TextBox440.Width = 0.2795276!
        '
        'TextBox441
        '
        Me.TextBox441.DataField = "DATA12_28"
        Me.TextBox441.Height = 0.3149606!
        Me.TextBox441.Left = 8.813793!
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.OutputFormat = resources.GetString("TextBox441.OutputFormat")
        Me.TextBox441.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox441.Text = "99"
        Me.TextBox441.Top = 5.175196!
        Me.TextBox441.Width = 0.2795276!
        '
        'TextBox442
        '
        Me.TextBox442.DataField = "DATA12_27"
        Me.TextBox442.Height = 0.3149606!
        Me.TextBox442.Left = 8.534258!
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.OutputFormat = resources.GetString("TextBox442.OutputFormat")
        Me.TextBox442.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox442.Text = "99"
        Me.TextBox442.Top = 5.175196!
        Me.TextBox442.Width = 0.2795276!
        '
        'TextBox443
        '
        Me.TextBox443.DataField = "DATA12_26"
        Me.TextBox443.Height = 0.3149606!
        Me.TextBox443.Left = 8.25473!
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.OutputFormat = resources.GetString("TextBox443.OutputFormat")
        Me.TextBox443.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox443.Text = "99"
        Me.TextBox443.Top = 5.175196!
        Me.TextBox443.Width = 0.2795276!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.1165364!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.025591!
        Me.Line2.Width = 9.821263!
        Me.Line2.X1 = 0.1165364!
        Me.Line2.X2 = 9.937799!
        Me.Line2.Y1 = 2.025591!
        Me.Line2.Y2 = 2.025591!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0.1165365!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 2.655512!
        Me.Line25.Width = 9.821265!
        Me.Line25.X1 = 0.1165365!
        Me.Line25.X2 = 9.937801!
        Me.Line25.Y1 = 2.655512!
        Me.Line25.Y2 = 2.655512!
        '
        'Line65
        '
        Me.Line65.Height = 0!
        Me.Line65.Left = 0.1165365!
        Me.Line65.LineWeight = 1.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Top = 3.285433!
        Me.Line65.Width = 9.821265!
        Me.Line65.X1 = 0.1165365!
        Me.Line65.X2 = 9.937801!
        Me.Line65.Y1 = 3.285433!
        Me.Line65.Y2 = 3.285433!
        '
        'Line66
        '
        Me.Line66.Height = 0!
        Me.Line66.Left = 0.1165365!
        Me.Line66.LineWeight = 1.0!
        Me.Line66.Name = "Line66"
        Me.Line66.Top = 3.915353!
        Me.Line66.Width = 9.821265!
        Me.Line66.X1 = 0.1165365!
        Me.Line66.X2 = 9.937801!
        Me.Line66.Y1 = 3.915353!
        Me.Line66.Y2 = 3.915353!
        '
        'Line67
        '
        Me.Line67.Height = 0!
        Me.Line67.Left = 0.1165365!
        Me.Line67.LineWeight = 1.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Top = 4.545276!
        Me.Line67.Width = 9.821263!
        Me.Line67.X1 = 0.1165365!
        Me.Line67.X2 = 9.937799!
        Me.Line67.Y1 = 4.545276!
        Me.Line67.Y2 = 4.545276!
        '
        'Line68
        '
        Me.Line68.Height = 0!
        Me.Line68.Left = 0.1165365!
        Me.Line68.LineWeight = 1.0!
        Me.Line68.Name = "Line68"
        Me.Line68.Top = 5.175196!
        Me.Line68.Width = 9.821263!
        Me.Line68.X1 = 0.1165365!
        Me.Line68.X2 = 9.937799!
        Me.Line68.Y1 = 5.175196!
        Me.Line68.Y2 = 5.175196!
        '
        'Line69
        '
        Me.Line69.Height = 0!
        Me.Line69.Left = 0.1165383!
        Me.Line69.LineWeight = 1.0!
        Me.Line69.Name = "Line69"
        Me.Line69.Top = 2.340551!
        Me.Line69.Width = 9.821261!
        Me.Line69.X1 = 0.1165383!
        Me.Line69.X2 = 9.937799!
        Me.Line69.Y1 = 2.340551!
        Me.Line69.Y2 = 2.340551!
        '
        'Line70
        '
        Me.Line70.Height = 0!
        Me.Line70.Left = 0.1165394!
        Me.Line70.LineWeight = 1.0!
        Me.Line70.Name = "Line70"
        Me.Line70.Top = 2.970473!
        Me.Line70.Width = 9.821262!
        Me.Line70.X1 = 0.1165394!
        Me.Line70.X2 = 9.937801!
        Me.Line70.Y1 = 2.970473!
        Me.Line70.Y2 = 2.970473!
        '
        'Line71
        '
        Me.Line71.Height = 0!
        Me.Line71.Left = 0.1165394!
        Me.Line71.LineWeight = 1.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Top = 3.600394!
        Me.Line71.Width = 9.821262!
        Me.Line71.X1 = 0.1165394!
        Me.Line71.X2 = 9.937801!
        Me.Line71.Y1 = 3.600394!
        Me.Line71.Y2 = 3.600394!
        '
        'Line72
        '
        Me.Line72.Height = 0!
        Me.Line72.Left = 0.1165394!
        Me.Line72.LineWeight = 1.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Top = 4.230314!
        Me.Line72.Width = 9.821262!
        Me.Line72.X1 = 0.1165394!
        Me.Line72.X2 = 9.937801!
        Me.Line72.Y1 = 4.230314!
        Me.Line72.Y2 = 4.230314!
        '
        'Line73
        '
        Me.Line73.Height = 0!
        Me.Line73.Left = 0.1165384!
        Me.Line73.LineWeight = 1.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Top = 4.860236!
        Me.Line73.Width = 9.821261!
        Me.Line73.X1 = 0.1165384!
        Me.Line73.X2 = 9.937799!
        Me.Line73.Y1 = 4.860236!
        Me.Line73.Y2 = 4.860236!
        '
        'Line74
        '
        Me.Line74.Height = 0!
        Me.Line74.Left = 0.1165384!
        Me.Line74.LineWeight = 1.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Top = 5.490156!
        Me.Line74.Width = 9.821261!
        Me.Line74.X1 = 0.1165384!
        Me.Line74.X2 = 9.937799!
        Me.Line74.Y1 = 5.490156!
        Me.Line74.Y2 = 5.490156!
        '
        'Line32
        '
        Me.Line32.Height = 3.981496!
        Me.Line32.Left = 0.1165343!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 1.508662!
        Me.Line32.Width = 4.991889E-07!
        Me.Line32.X1 = 0.1165343!
        Me.Line32.X2 = 0.1165348!
        Me.Line32.Y1 = 1.508662!
        Me.Line32.Y2 = 5.490158!
        '
        'Line47
        '
        Me.Line47.Height = 3.981496!
        Me.Line47.Left = 1.266534!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 1.508662!
        Me.Line47.Width = 2.026558E-06!
        Me.Line47.X1 = 1.266534!
        Me.Line47.X2 = 1.266536!
        Me.Line47.Y1 = 1.508662!
        Me.Line47.Y2 = 5.490158!
        '
        'Line46
        '
        Me.Line46.Height = 3.981496!
        Me.Line46.Left = 1.546062!
        Me.Line46.LineWeight = 1.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Top = 1.508662!
        Me.Line46.Width = 0!
        Me.Line46.X1 = 1.546062!
        Me.Line46.X2 = 1.546062!
        Me.Line46.Y1 = 1.508662!
        Me.Line46.Y2 = 5.490158!
        '
        'Line42
        '
        Me.Line42.Height = 3.981496!
        Me.Line42.Left = 1.825589!
        Me.Line42.LineWeight = 1.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Top = 1.508662!
        Me.Line42.Width = 0!
        Me.Line42.X1 = 1.825589!
        Me.Line42.X2 = 1.825589!
        Me.Line42.Y1 = 1.508662!
        Me.Line42.Y2 = 5.490158!
        '
        'Line41
        '
        Me.Line41.Height = 3.981496!
        Me.Line41.Left = 2.105116!
        Me.Line41.LineWeight = 1.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 1.508662!
        Me.Line41.Width = 2.145767E-06!
        Me.Line41.X1 = 2.105116!
        Me.Line41.X2 = 2.105118!
        Me.Line41.Y1 = 1.508662!
        Me.Line41.Y2 = 5.490158!
        '
        'Line37
        '
        Me.Line37.Height = 3.981496!
        Me.Line37.Left = 2.384645!
        Me.Line37.LineWeight = 1.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 1.508662!
        Me.Line37.Width = 0!
        Me.Line37.X1 = 2.384645!
        Me.Line37.X2 = 2.384645!
        Me.Line37.Y1 = 1.508662!
        Me.Line37.Y2 = 5.490158!
        '
        'Line36
        '
        Me.Line36.Height = 3.981496!
        Me.Line36.Left = 2.664171!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 1.508662!
        Me.Line36.Width = 9.536743E-07!
        Me.Line36.X1 = 2.664171!
        Me.Line36.X2 = 2.664172!
        Me.Line36.Y1 = 1.508662!
        Me.Line36.Y2 = 5.490158!
        '
        'Line44
        '
        Me.Line44.Height = 3.981496!
        Me.Line44.Left = 2.943699!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 1.508662!
        Me.Line44.Width = 0!
        Me.Line44.X1 = 2.943699!
        Me.Line44.X2 = 2.943699!
        Me.Line44.Y1 = 1.508662!
        Me.Line44.Y2 = 5.490158!
        '
        'Line45
        '
        Me.Line45.Height = 3.981496!
        Me.Line45.Left = 3.223228!
        Me.Line45.LineWeight = 1.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Top = 1.508662!
        Me.Line45.Width = 0!
        Me.Line45.X1 = 3.223228!
        Me.Line45.X2 = 3.223228!
        Me.Line45.Y1 = 1.508662!
        Me.Line45.Y2 = 5.490158!
        '
        'Line38
        '
        Me.Line38.Height = 3.981496!
        Me.Line38.Left = 3.782282!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 1.508662!
        Me.Line38.Width = 1.907349E-06!
        Me.Line38.X1 = 3.782282!
        Me.Line38.X2 = 3.782284!
        Me.Line38.Y1 = 1.508662!
        Me.Line38.Y2 = 5.490158!
        '
        'Line33
        '
        Me.Line33.Height = 3.981496!
        Me.Line33.Left = 4.06181!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 1.508662!
        Me.Line33.Width = 0!
        Me.Line33.X1 = 4.06181!
        Me.Line33.X2 = 4.06181!
        Me.Line33.Y1 = 1.508662!
        Me.Line33.Y2 = 5.490158!
        '
        'Line51
        '
        Me.Line51.Height = 3.981496!
        Me.Line51.Left = 9.931896!
        Me.Line51.LineWeight = 1.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Top = 1.508662!
        Me.Line51.Width = 0!
        Me.Line51.X1 = 9.931896!
        Me.Line51.X2 = 9.931896!
        Me.Line51.Y1 = 1.508662!
        Me.Line51.Y2 = 5.490158!
        '
        'Line52
        '
        Me.Line52.Height = 3.981496!
        Me.Line52.Left = 9.652365!
        Me.Line52.LineWeight = 1.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Top = 1.508662!
        Me.Line52.Width = 0!
        Me.Line52.X1 = 9.652365!
        Me.Line52.X2 = 9.652365!
        Me.Line52.Y1 = 1.508662!
        Me.Line52.Y2 = 5.490158!
        '
        'Line57
        '
        Me.Line57.Height = 3.981496!
        Me.Line57.Left = 9.372837!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 1.508662!
        Me.Line57.Width = 0!
        Me.Line57.X1 = 9.372837!
        Me.Line57.X2 = 9.372837!
        Me.Line57.Y1 = 1.508662!
        Me.Line57.Y2 = 5.490158!
        '
        'Line50
        '
        Me.Line50.Height = 3.981496!
        Me.Line50.Left = 9.093309!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Top = 1.508662!
        Me.Line50.Width = 0!
        Me.Line50.X1 = 9.093309!
        Me.Line50.X2 = 9.093309!
        Me.Line50.Y1 = 1.508662!
        Me.Line50.Y2 = 5.490158!
        '
        'Line55
        '
        Me.Line55.Height = 3.981496!
        Me.Line55.Left = 8.813782!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 1.508662!
        Me.Line55.Width = 0!
        Me.Line55.X1 = 8.813782!
        Me.Line55.X2 = 8.813782!
        Me.Line55.Y1 = 1.508662!
        Me.Line55.Y2 = 5.490158!
        '
        'Line49
        '
        Me.Line49.Height = 3.981496!
        Me.Line49.Left = 8.534254!
        Me.Line49.LineWeight = 1.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Top = 1.508662!
        Me.Line49.Width = 0!
        Me.Line49.X1 = 8.534254!
        Me.Line49.X2 = 8.534254!
        Me.Line49.Y1 = 1.508662!
        Me.Line49.Y2 = 5.490158!
        '
        'Line54
        '
        Me.Line54.Height = 3.981496!
        Me.Line54.Left = 8.254726!
        Me.Line54.LineWeight = 1.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Top = 1.508662!
        Me.Line54.Width = 0!
        Me.Line54.X1 = 8.254726!
        Me.Line54.X2 = 8.254726!
        Me.Line54.Y1 = 1.508662!
        Me.Line54.Y2 = 5.490158!
        '
        'Line48
        '
        Me.Line48.Height = 3.981496!
        Me.Line48.Left = 7.975197!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 1.508662!
        Me.Line48.Width = 0!
        Me.Line48.X1 = 7.975197!
        Me.Line48.X2 = 7.975197!
        Me.Line48.Y1 = 1.508662!
        Me.Line48.Y2 = 5.490158!
        '
        'Line53
        '
        Me.Line53.Height = 3.981496!
        Me.Line53.Left = 7.695671!
        Me.Line53.LineWeight = 1.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Top = 1.508662!
        Me.Line53.Width = 0!
        Me.Line53.X1 = 7.695671!
        Me.Line53.X2 = 7.695671!
        Me.Line53.Y1 = 1.508662!
        Me.Line53.Y2 = 5.490158!
        '
        'Line64
        '
        Me.Line64.Height = 3.981496!
        Me.Line64.Left = 7.416142!
        Me.Line64.LineWeight = 1.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Top = 1.508662!
        Me.Line64.Width = 0!
        Me.Line64.X1 = 7.416142!
        Me.Line64.X2 = 7.416142!
        Me.Line64.Y1 = 1.508662!
        Me.Line64.Y2 = 5.490158!
        '
        'Line61
        '
        Me.Line61.Height = 3.981496!
        Me.Line61.Left = 7.136614!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 1.508662!
        Me.Line61.Width = 0!
        Me.Line61.X1 = 7.136614!
        Me.Line61.X2 = 7.136614!
        Me.Line61.Y1 = 1.508662!
        Me.Line61.Y2 = 5.490158!
        '
        'Line62
        '
        Me.Line62.Height = 3.981496!
        Me.Line62.Left = 6.857085!
        Me.Line62.LineWeight = 1.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Top = 1.508662!
        Me.Line62.Width = 2.861023E-06!
        Me.Line62.X1 = 6.857085!
        Me.Line62.X2 = 6.857088!
        Me.Line62.Y1 = 1.508662!
        Me.Line62.Y2 = 5.490158!
        '
        'Line63
        '
        Me.Line63.Height = 3.981496!
        Me.Line63.Left = 6.577558!
        Me.Line63.LineWeight = 1.0!
        Me.Line63.Name = "Line63"
        Me.Line63.Top = 1.508662!
        Me.Line63.Width = 9.536743E-07!
        Me.Line63.X1 = 6.577558!
        Me.Line63.X2 = 6.577559!
        Me.Line63.Y1 = 1.508662!
        Me.Line63.Y2 = 5.490158!
        '
        'Line60
        '
        Me.Line60.Height = 3.981496!
        Me.Line60.Left = 6.29803!
        Me.Line60.LineWeight = 1.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Top = 1.508662!
        Me.Line60.Width = 1.907349E-06!
        Me.Line60.X1 = 6.29803!
        Me.Line60.X2 = 6.298032!
        Me.Line60.Y1 = 1.508662!
        Me.Line60.Y2 = 5.490158!
        '
        'Line59
        '
        Me.Line59.Height = 3.981496!
        Me.Line59.Left = 6.018502!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 1.508662!
        Me.Line59.Width = 2.861023E-06!
        Me.Line59.X1 = 6.018502!
        Me.Line59.X2 = 6.018505!
        Me.Line59.Y1 = 1.508662!
        Me.Line59.Y2 = 5.490158!
        '
        'Line58
        '
        Me.Line58.Height = 3.981496!
        Me.Line58.Left = 5.738975!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 1.508662!
        Me.Line58.Width = 9.536743E-07!
        Me.Line58.X1 = 5.738975!
        Me.Line58.X2 = 5.738976!
        Me.Line58.Y1 = 1.508662!
        Me.Line58.Y2 = 5.490158!
        '
        'Line56
        '
        Me.Line56.Height = 3.981496!
        Me.Line56.Left = 5.459448!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 1.508662!
        Me.Line56.Width = 9.536743E-07!
        Me.Line56.X1 = 5.459448!
        Me.Line56.X2 = 5.459449!
        Me.Line56.Y1 = 1.508662!
        Me.Line56.Y2 = 5.490158!
        '
        'Line43
        '
        Me.Line43.Height = 3.981496!
        Me.Line43.Left = 3.502754!
        Me.Line43.LineWeight = 1.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 1.508662!
        Me.Line43.Width = 0!
        Me.Line43.X1 = 3.502754!
        Me.Line43.X2 = 3.502754!
        Me.Line43.Y1 = 1.508662!
        Me.Line43.Y2 = 5.490158!
        '
        'Line39
        '
        Me.Line39.Height = 3.981496!
        Me.Line39.Left = 4.341338!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 1.508662!
        Me.Line39.Width = 9.536743E-07!
        Me.Line39.X1 = 4.341338!
        Me.Line39.X2 = 4.341339!
        Me.Line39.Y1 = 1.508662!
        Me.Line39.Y2 = 5.490158!
        '
        'Line40
        '
        Me.Line40.Height = 3.981496!
        Me.Line40.Left = 4.620865!
        Me.Line40.LineWeight = 1.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 1.508662!
        Me.Line40.Width = 9.536743E-07!
        Me.Line40.X1 = 4.620865!
        Me.Line40.X2 = 4.620866!
        Me.Line40.Y1 = 1.508662!
        Me.Line40.Y2 = 5.490158!
        '
        'Line34
        '
        Me.Line34.Height = 3.981496!
        Me.Line34.Left = 4.900394!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 1.508662!
        Me.Line34.Width = 0!
        Me.Line34.X1 = 4.900394!
        Me.Line34.X2 = 4.900394!
        Me.Line34.Y1 = 1.508662!
        Me.Line34.Y2 = 5.490158!
        '
        'Line35
        '
        Me.Line35.Height = 3.981496!
        Me.Line35.Left = 5.179921!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 1.508662!
        Me.Line35.Width = 9.536743E-07!
        Me.Line35.X1 = 5.179921!
        Me.Line35.X2 = 5.179922!
        Me.Line35.Y1 = 1.508662!
        Me.Line35.Y2 = 5.490158!
        '
        'rptYKU0810_有給管理簿_個人
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.6628!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
                    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold;" &
                    " font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.TextBox438, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_月名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_出勤時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_口座番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_口座種別名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支店名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_銀行名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_1日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_付与基準日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年度開始, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年度終了, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_残時間数_後, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_残時間数_後, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_残時間数_前, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_残時間数_前, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
