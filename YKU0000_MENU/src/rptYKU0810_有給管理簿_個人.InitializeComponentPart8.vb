Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptYKU0810_有給管理簿_個人))
        '
        'TextBox347
        '
        Me.TextBox347.DataField = "DATA9_26"
        Me.TextBox347.Height = 0.3149606!
        Me.TextBox347.Left = 8.25473!
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.OutputFormat = resources.GetString("TextBox347.OutputFormat")
        Me.TextBox347.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox347.Text = "99"
        Me.TextBox347.Top = 4.230315!
        Me.TextBox347.Width = 0.2795276!
        '
        'TextBox348
        '
        Me.TextBox348.DataField = "月名10"
        Me.TextBox348.Height = 0.3149606!
        Me.TextBox348.Left = 0.1165366!
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.OutputFormat = resources.GetString("TextBox348.OutputFormat")
        Me.TextBox348.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox348.Text = "99"
        Me.TextBox348.Top = 4.545276!
        Me.TextBox348.Width = 1.15!
        '
        'TextBox349
        '
        Me.TextBox349.DataField = "DATA10_6"
        Me.TextBox349.Height = 0.3149606!
        Me.TextBox349.Left = 2.664175!
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.OutputFormat = resources.GetString("TextBox349.OutputFormat")
        Me.TextBox349.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox349.Text = "99"
        Me.TextBox349.Top = 4.545276!
        Me.TextBox349.Width = 0.2795275!
        '
        'TextBox350
        '
        Me.TextBox350.DataField = "DATA10_5"
        Me.TextBox350.Height = 0.3149606!
        Me.TextBox350.Left = 2.384646!
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.OutputFormat = resources.GetString("TextBox350.OutputFormat")
        Me.TextBox350.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox350.Text = "99"
        Me.TextBox350.Top = 4.545276!
        Me.TextBox350.Width = 0.2795275!
        '
        'TextBox351
        '
        Me.TextBox351.DataField = "DATA10_4"
        Me.TextBox351.Height = 0.3149606!
        Me.TextBox351.Left = 2.10512!
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.OutputFormat = resources.GetString("TextBox351.OutputFormat")
        Me.TextBox351.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox351.Text = "99"
        Me.TextBox351.Top = 4.545276!
        Me.TextBox351.Width = 0.2795275!
        '
        'TextBox352
        '
        Me.TextBox352.DataField = "DATA10_3"
        Me.TextBox352.Height = 0.3149606!
        Me.TextBox352.Left = 1.825592!
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.OutputFormat = resources.GetString("TextBox352.OutputFormat")
        Me.TextBox352.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox352.Text = "99"
        Me.TextBox352.Top = 4.545276!
        Me.TextBox352.Width = 0.2795275!
        '
        'TextBox353
        '
        Me.TextBox353.DataField = "DATA10_2"
        Me.TextBox353.Height = 0.3149606!
        Me.TextBox353.Left = 1.546064!
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.OutputFormat = resources.GetString("TextBox353.OutputFormat")
        Me.TextBox353.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox353.Text = "99"
        Me.TextBox353.Top = 4.545276!
        Me.TextBox353.Width = 0.2795275!
        '
        'TextBox354
        '
        Me.TextBox354.DataField = "DATA10_1"
        Me.TextBox354.Height = 0.3149606!
        Me.TextBox354.Left = 1.266537!
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.OutputFormat = resources.GetString("TextBox354.OutputFormat")
        Me.TextBox354.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox354.Text = "99"
        Me.TextBox354.Top = 4.545276!
        Me.TextBox354.Width = 0.2795275!
        '
        'TextBox355
        '
        Me.TextBox355.DataField = "DATA10_12"
        Me.TextBox355.Height = 0.3149606!
        Me.TextBox355.Left = 4.341342!
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.OutputFormat = resources.GetString("TextBox355.OutputFormat")
        Me.TextBox355.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox355.Text = "99"
        Me.TextBox355.Top = 4.545276!
        Me.TextBox355.Width = 0.2795276!
        '
        'TextBox356
        '
        Me.TextBox356.DataField = "DATA10_11"
        Me.TextBox356.Height = 0.3149606!
        Me.TextBox356.Left = 4.061814!
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.OutputFormat = resources.GetString("TextBox356.OutputFormat")
        Me.TextBox356.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox356.Text = "99"
        Me.TextBox356.Top = 4.545276!
        Me.TextBox356.Width = 0.2795276!
        '
        'TextBox357
        '
        Me.TextBox357.DataField = "DATA10_10"
        Me.TextBox357.Height = 0.3149606!
        Me.TextBox357.Left = 3.782289!
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.OutputFormat = resources.GetString("TextBox357.OutputFormat")
        Me.TextBox357.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox357.Text = "99"
        Me.TextBox357.Top = 4.545276!
        Me.TextBox357.Width = 0.2795276!
        '
        'TextBox358
        '
        Me.TextBox358.DataField = "DATA10_9"
        Me.TextBox358.Height = 0.3149606!
        Me.TextBox358.Left = 3.502758!
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.OutputFormat = resources.GetString("TextBox358.OutputFormat")
        Me.TextBox358.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox358.Text = "99"
        Me.TextBox358.Top = 4.545276!
        Me.TextBox358.Width = 0.2795276!
        '
        'TextBox359
        '
        Me.TextBox359.DataField = "DATA10_8"
        Me.TextBox359.Height = 0.3149606!
        Me.TextBox359.Left = 3.223229!
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.OutputFormat = resources.GetString("TextBox359.OutputFormat")
        Me.TextBox359.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox359.Text = "99"
        Me.TextBox359.Top = 4.545276!
        Me.TextBox359.Width = 0.2795276!
        '
        'TextBox360
        '
        Me.TextBox360.DataField = "DATA10_7"
        Me.TextBox360.Height = 0.3149606!
        Me.TextBox360.Left = 2.943703!
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.OutputFormat = resources.GetString("TextBox360.OutputFormat")
        Me.TextBox360.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox360.Text = "99"
        Me.TextBox360.Top = 4.545276!
        Me.TextBox360.Width = 0.2795276!
        '
        'TextBox361
        '
        Me.TextBox361.DataField = "DATA10_18"
        Me.TextBox361.Height = 0.3149606!
        Me.TextBox361.Left = 6.018506!
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.OutputFormat = resources.GetString("TextBox361.OutputFormat")
        Me.TextBox361.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox361.Text = "99"
        Me.TextBox361.Top = 4.545276!
        Me.TextBox361.Width = 0.2795276!
        '
        'TextBox362
        '
        Me.TextBox362.DataField = "DATA10_17"
        Me.TextBox362.Height = 0.3149606!
        Me.TextBox362.Left = 5.73898!
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.OutputFormat = resources.GetString("TextBox362.OutputFormat")
        Me.TextBox362.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox362.Text = "99"
        Me.TextBox362.Top = 4.545276!
        Me.TextBox362.Width = 0.2795276!
        '
        'TextBox363
        '
        Me.TextBox363.DataField = "DATA10_16"
        Me.TextBox363.Height = 0.3149606!
        Me.TextBox363.Left = 5.459455!
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.OutputFormat = resources.GetString("TextBox363.OutputFormat")
        Me.TextBox363.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox363.Text = "99"
        Me.TextBox363.Top = 4.545276!
        Me.TextBox363.Width = 0.2795276!
        '
        'TextBox364
        '
        Me.TextBox364.DataField = "DATA10_15"
        Me.TextBox364.Height = 0.3149606!
        Me.TextBox364.Left = 5.179926!
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.OutputFormat = resources.GetString("TextBox364.OutputFormat")
        Me.TextBox364.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox364.Text = "99"
        Me.TextBox364.Top = 4.545276!
        Me.TextBox364.Width = 0.2795276!
        '
        'TextBox365
        '
        Me.TextBox365.DataField = "DATA10_14"
        Me.TextBox365.Height = 0.3149606!
        Me.TextBox365.Left = 4.900398!
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.OutputFormat = resources.GetString("TextBox365.OutputFormat")
        Me.TextBox365.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox365.Text = "99"
        Me.TextBox365.Top = 4.545276!
        Me.TextBox365.Width = 0.2795276!
        '
        'TextBox366
        '
        Me.TextBox366.DataField = "DATA10_13"
        Me.TextBox366.Height = 0.3149606!
        Me.TextBox366.Left = 4.620871!
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.OutputFormat = resources.GetString("TextBox366.OutputFormat")
        Me.TextBox366.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox366.Text = "99"
        Me.TextBox366.Top = 4.545276!
        Me.TextBox366.Width = 0.2795276!
        '
        'TextBox367
        '
        Me.TextBox367.DataField = "DATA10_24"
        Me.TextBox367.Height = 0.3149606!
        Me.TextBox367.Left = 7.695674!
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.OutputFormat = resources.GetString("TextBox367.OutputFormat")
        Me.TextBox367.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox367.Text = "99"
        Me.TextBox367.Top = 4.545276!
        Me.TextBox367.Width = 0.2795276!
        '
        'TextBox368
        '
        Me.TextBox368.DataField = "DATA10_23"
        Me.TextBox368.Height = 0.3149606!
        Me.TextBox368.Left = 7.416145!
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.OutputFormat = resources.GetString("TextBox368.OutputFormat")
        Me.TextBox368.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox368.Text = "99"
        Me.TextBox368.Top = 4.545276!
        Me.TextBox368.Width = 0.2795276!
        '
        'TextBox369
        '
        Me.TextBox369.DataField = "DATA10_22"
        Me.TextBox369.Height = 0.3149606!
        Me.TextBox369.Left = 7.136619!
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.OutputFormat = resources.GetString("TextBox369.OutputFormat")
        Me.TextBox369.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox369.Text = "99"
        Me.TextBox369.Top = 4.545276!
        Me.TextBox369.Width = 0.2795276!
        '
        'TextBox370
        '
        Me.TextBox370.DataField = "DATA10_21"
        Me.TextBox370.Height = 0.3149606!
        Me.TextBox370.Left = 6.857092!
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.OutputFormat = resources.GetString("TextBox370.OutputFormat")
        Me.TextBox370.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox370.Text = "99"
        Me.TextBox370.Top = 4.545276!
        Me.TextBox370.Width = 0.2795276!
        '
        'TextBox371
        '
        Me.TextBox371.DataField = "DATA10_20"
        Me.TextBox371.Height = 0.3149606!
        Me.TextBox371.Left = 6.577562!
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.OutputFormat = resources.GetString("TextBox371.OutputFormat")
        Me.TextBox371.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox371.Text = "99"
        Me.TextBox371.Top = 4.545276!
        Me.TextBox371.Width = 0.2795276!
        '
        'TextBox372
        '
        Me.TextBox372.DataField = "DATA10_19"
        Me.TextBox372.Height = 0.3149606!
        Me.TextBox372.Left = 6.298037!
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.OutputFormat = resources.GetString("TextBox372.OutputFormat")
        Me.TextBox372.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox372.Text = "99"
        Me.TextBox372.Top = 4.545276!
        Me.TextBox372.Width = 0.2795276!
        '
        'TextBox373
        '
        Me.TextBox373.DataField = "DATA10_25"
        Me.TextBox373.Height = 0.3149606!
        Me.TextBox373.Left = 7.975204!
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.OutputFormat = resources.GetString("TextBox373.OutputFormat")
        Me.TextBox373.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox373.Text = "99"
        Me.TextBox373.Top = 4.545276!
        Me.TextBox373.Width = 0.2795276!
        '
        'TextBox375
        '
        Me.TextBox375.DataField = "DATA10_30"
        Me.TextBox375.Height = 0.3149606!
        Me.TextBox375.Left = 9.372835!
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.OutputFormat = resources.GetString("TextBox375.OutputFormat")
        Me.TextBox375.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox375.Text = "99"
        Me.TextBox375.Top = 4.545276!
        Me.TextBox375.Width = 0.2795276!
        '
        'TextBox376
        '
        Me.TextBox376.DataField = "DATA10_29"
        Me.TextBox376.Height = 0.3149606!
        Me.TextBox376.Left = 9.093315!
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.OutputFormat = resources.GetString("TextBox376.OutputFormat")
        Me.TextBox376.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox376.Text = "99"
        Me.TextBox376.Top = 4.545276!
        Me.TextBox376.Width = 0.2795276!
        '
        'TextBox377
        '
        Me.TextBox377.DataField = "DATA10_28"
        Me.TextBox377.Height = 0.3149606!
        Me.TextBox377.Left = 8.813787!
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.OutputFormat = resources.GetString("TextBox377.OutputFormat")
        Me.TextBox377.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox377.Text = "99"
        Me.TextBox377.Top = 4.545276!
        Me.TextBox377.Width = 0.2795276!
        '
        'TextBox378
        '
        Me.TextBox378.DataField = "DATA10_27"
        Me.TextBox378.Height = 0.3149606!
        Me.TextBox378.Left = 8.534258!
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.OutputFormat = resources.GetString("TextBox378.OutputFormat")
        Me.TextBox378.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox378.Text = "99"
        Me.TextBox378.Top = 4.545276!
        Me.TextBox378.Width = 0.2795276!
        '
        'TextBox379
        '
        Me.TextBox379.DataField = "DATA10_26"
        Me.TextBox379.Height = 0.3149606!
        Me.TextBox379.Left = 8.25473!
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.OutputFormat = resources.GetString("TextBox379.OutputFormat")
        Me.TextBox379.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox379.Text = "99"
        Me.TextBox379.Top = 4.545276!
        Me.TextBox379.Width = 0.2795276!
        '
        'TextBox380
        '
        Me.TextBox380.DataField = "月名11"
        Me.TextBox380.Height = 0.3149606!
        Me.TextBox380.Left = 0.1165366!
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.OutputFormat = resources.GetString("TextBox380.OutputFormat")
        Me.TextBox380.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox380.Text = "99"
        Me.TextBox380.Top = 4.860236!
        Me.TextBox380.Width = 1.15!
        '
        'TextBox381
        '
        Me.TextBox381.DataField = "DATA11_6"
        Me.TextBox381.Height = 0.3149606!
        Me.TextBox381.Left = 2.664175!
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.OutputFormat = resources.GetString("TextBox381.OutputFormat")
        Me.TextBox381.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox381.Text = "99"
        Me.TextBox381.Top = 4.860236!
        Me.TextBox381.Width = 0.2795275!
        '
        'TextBox382
        '
        Me.TextBox382.DataField = "DATA11_5"
        Me.TextBox382.Height = 0.3149606!
        Me.TextBox382.Left = 2.384646!
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.OutputFormat = resources.GetString("TextBox382.OutputFormat")
        Me.TextBox382.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox382.Text = "99"
        Me.TextBox382.Top = 4.860236!
        Me.TextBox382.Width = 0.2795275!
        '
        'TextBox383
        '
        Me.TextBox383.DataField = "DATA11_4"
        Me.TextBox383.Height = 0.3149606!
        Me.TextBox383.Left = 2.10512!
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.OutputFormat = resources.GetString("TextBox383.OutputFormat")
        Me.TextBox383.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox383.Text = "99"
        Me.TextBox383.Top = 4.860236!
        Me.TextBox383.Width = 0.2795275!
        '
        'TextBox384
        '
        Me.TextBox384.DataField = "DATA11_3"
        Me.TextBox384.Height = 0.3149606!
        Me.TextBox384.Left = 1.825591!
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.OutputFormat = resources.GetString("TextBox384.OutputFormat")
        Me.TextBox384.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox384.Text = "99"
        Me.TextBox384.Top = 4.860236!
        Me.TextBox384.Width = 0.2795275!
        '
        'TextBox385
        '
        Me.TextBox385.DataField = "DATA11_2"
        Me.TextBox385.Height = 0.3149606!
        Me.TextBox385.Left = 1.546064!
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.OutputFormat = resources.GetString("TextBox385.OutputFormat")
        Me.TextBox385.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox385.Text = "99"
        Me.TextBox385.Top = 4.860236!
        Me.TextBox385.Width = 0.2795275!
        '
        'TextBox386
        '
        Me.TextBox386.DataField = "DATA11_1"
        Me.TextBox386.Height = 0.3149606!
        Me.TextBox386.Left = 1.266537!
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.OutputFormat = resources.GetString("TextBox386.OutputFormat")
        Me.TextBox386.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox386.Text = "99"
        Me.TextBox386.Top = 4.860236!
        Me.TextBox386.Width = 0.2795275!
        '
        'TextBox387
        '
        Me.TextBox387.DataField = "DATA11_12"
        Me.TextBox387.Height = 0.3149606!
        Me.TextBox387.Left = 4.341342!
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.OutputFormat = resources.GetString("TextBox387.OutputFormat")
        Me.TextBox387.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox387.Text = "99"
        Me.TextBox387.Top = 4.860236!
        Me.TextBox387.Width = 0.2795276!
        '
        'TextBox388
        '
        Me.TextBox388.DataField = "DATA11_11"
        Me.TextBox388.Height = 0.3149606!
        Me.TextBox388.Left = 4.061814!
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.OutputFormat = resources.GetString("TextBox388.OutputFormat")
        Me.TextBox388.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox388.Text = "99"
        Me.TextBox388.Top = 4.860236!
        Me.TextBox388.Width = 0.2795276!
        '
        'TextBox389
        '
        Me.TextBox389.DataField = "DATA11_10"
        Me.TextBox389.Height = 0.3149606!
        Me.TextBox389.Left = 3.782289!
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.OutputFormat = resources.GetString("TextBox389.OutputFormat")
        Me.TextBox389.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox389.Text = "99"
        Me.TextBox389.Top = 4.860236!
        Me.TextBox389.Width = 0.2795276!
        '
        'TextBox390
        '
        Me.TextBox390.DataField = "DATA11_9"
        Me.TextBox390.Height = 0.3149606!
        Me.TextBox390.Left = 3.502758!
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.OutputFormat = resources.GetString("TextBox390.OutputFormat")
        Me.TextBox390.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox390.Text = "99"
        Me.TextBox390.Top = 4.860236!
        Me.TextBox390.Width = 0.2795276!
        '
        'TextBox391
        '
        Me.TextBox391.DataField = "DATA11_8"
        Me.TextBox391.Height = 0.3149606!
        Me.TextBox391.Left = 3.223229!
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.OutputFormat = resources.GetString("TextBox391.OutputFormat")
        Me.TextBox391.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox391.Text = "99"
        Me.TextBox391.Top = 4.860236!
        Me.TextBox391.Width = 0.2795276!
        '
        'TextBox392
        '
        Me.TextBox392.DataField = "DATA11_7"
        Me.TextBox392.Height = 0.3149606!
        Me.TextBox392.Left = 2.943703!
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.OutputFormat = resources.GetString("TextBox392.OutputFormat")
        Me.TextBox392.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox392.Text = "99"
        Me.TextBox392.Top = 4.860236!
        Me.TextBox392.Width = 0.2795276!
        '
        'TextBox393
        '
        Me.TextBox393.DataField = "DATA11_18"
        Me.TextBox393.Height = 0.3149606!
        Me.TextBox393.Left = 6.018506!
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.OutputFormat = resources.GetString("TextBox393.OutputFormat")
        Me.TextBox393.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox393.Text = "99"
        Me.TextBox393.Top = 4.860236!
        Me.TextBox393.Width = 0.2795276!
        '
        'TextBox394
        '
        Me.TextBox394.DataField = "DATA11_17"
        Me.TextBox394.Height = 0.3149606!
        Me.TextBox394.Left = 5.73898!
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.OutputFormat = resources.GetString("TextBox394.OutputFormat")
        Me.TextBox394.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox394.Text = "99"
        Me.TextBox394.Top = 4.860236!
        Me.TextBox394.Width = 0.2795276!
        '
        'TextBox395
        '
        Me.TextBox395.DataField = "DATA11_16"
        Me.TextBox395.Height = 0.3149606!
        Me.TextBox395.Left = 5.459455!
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.OutputFormat = resources.GetString("TextBox395.OutputFormat")
        Me.TextBox395.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox395.Text = "99"
        Me.TextBox395.Top = 4.860236!
        Me.TextBox395.Width = 0.2795276!
        '
        'TextBox396
        '
        Me.TextBox396.DataField = "DATA11_15"
        Me.TextBox396.Height = 0.3149606!
        Me.TextBox396.Left = 5.179926!
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.OutputFormat = resources.GetString("TextBox396.OutputFormat")
        Me.TextBox396.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox396.Text = "99"
        Me.TextBox396.Top = 4.860236!
        Me.TextBox396.Width = 0.2795276!
        '
        'TextBox397
        '
        Me.TextBox397.DataField = "DATA11_14"
        Me.TextBox397.Height = 0.3149606!
        Me.TextBox397.Left = 4.900398!
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.OutputFormat = resources.GetString("TextBox397.OutputFormat")
        Me.TextBox397.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox397.Text = "99"
        Me.TextBox397.Top = 4.860236!
        Me.TextBox397.Width = 0.2795276!
        '
        'TextBox398
        '
        Me.TextBox398.DataField = "DATA11_13"
        Me.TextBox398.Height = 0.3149606!
        Me.TextBox398.Left = 4.620871!
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.OutputFormat = resources.GetString("TextBox398.OutputFormat")
        Me.TextBox398.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox398.Text = "99"
        Me.TextBox398.Top = 4.860236!
        Me.TextBox398.Width = 0.2795276!
        '
        'TextBox399
        '
        Me.TextBox399.DataField = "DATA11_24"
        Me.TextBox399.Height = 0.3149606!
        Me.TextBox399.Left = 7.695674!
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.OutputFormat = resources.GetString("TextBox399.OutputFormat")
        Me.TextBox399.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox399.Text = "99"
        Me.TextBox399.Top = 4.860236!
        Me.TextBox399.Width = 0.2795276!
        '
        'TextBox400
        '
        Me.TextBox400.DataField = "DATA11_23"
        Me.TextBox400.Height = 0.3149606!
        Me.TextBox400.Left = 7.416145!
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.OutputFormat = resources.GetString("TextBox400.OutputFormat")
        Me.TextBox400.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox400.Text = "99"
        Me.TextBox400.Top = 4.860236!
        Me.TextBox400.Width = 0.2795276!
        '
        'TextBox401
        '
        Me.TextBox401.DataField = "DATA11_22"
        Me.TextBox401.Height = 0.3149606!
        Me.TextBox401.Left = 7.136619!
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.OutputFormat = resources.GetString("TextBox401.OutputFormat")
        Me.TextBox401.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox401.Text = "99"
        Me.TextBox401.Top = 4.860236!
        Me.TextBox401.Width = 0.2795276!
        '
        'TextBox402
        '
        Me.TextBox402.DataField = "DATA11_21"
        Me.TextBox402.Height = 0.3149606!
        Me.TextBox402.Left = 6.857092!
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.OutputFormat = resources.GetString("TextBox402.OutputFormat")
        Me.TextBox402.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox402.Text = "99"
        Me.TextBox402.Top = 4.860236!
        Me.TextBox402.Width = 0.2795276!
        '
        'TextBox403
        '
        Me.TextBox403.DataField = "DATA11_20"
        Me.TextBox403.Height = 0.3149606!
        Me.TextBox403.Left = 6.577562!
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.OutputFormat = resources.GetString("TextBox403.OutputFormat")
        Me.TextBox403.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox403.Text = "99"
        Me.TextBox403.Top = 4.860236!
        Me.TextBox403.Width = 0.2795276!
        '
        'TextBox404
        '
        Me.TextBox404.DataField = "DATA11_19"
        Me.TextBox404.Height = 0.3149606!
        Me.TextBox404.Left = 6.298037!
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.OutputFormat = resources.GetString("TextBox404.OutputFormat")
        Me.TextBox404.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox404.Text = "99"
        Me.TextBox404.Top = 4.860236!
        Me.TextBox404.Width = 0.2795276!
        '
        'TextBox405
        '
        Me.TextBox405.DataField = "DATA11_25"
        Me.TextBox405.Height = 0.3149606!
        Me.TextBox405.Left = 7.975204!
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.OutputFormat = resources.GetString("TextBox405.OutputFormat")
        Me.TextBox405.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox405.Text = "99"
        Me.TextBox405.Top = 4.860236!
        Me.TextBox405.Width = 0.2795276!
        '
        'TextBox407
        '
        Me.TextBox407.DataField = "DATA11_30"
        Me.TextBox407.Height = 0.3149606!
        Me.TextBox407.Left = 9.372835!
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.OutputFormat = resources.GetString("TextBox407.OutputFormat")
        Me.TextBox407.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox407.Text = "99"
        Me.TextBox407.Top = 4.860236!
        Me.TextBox407.Width = 0.2795276!
        '
        'TextBox408
        '
        Me.TextBox408.DataField = "DATA11_29"
        Me.TextBox408.Height = 0.3149606!
        Me.TextBox408.Left = 9.093321!
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.OutputFormat = resources.GetString("TextBox408.OutputFormat")
        Me.TextBox408.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox408.Text = "99"
        Me.TextBox408.Top = 4.860236!
        Me.TextBox408.Width = 0.2795276!
        '
        'TextBox409
        '
        Me.TextBox409.DataField = "DATA11_28"
        Me.TextBox409.Height = 0.3149606!
        Me.TextBox409.Left = 8.813793!
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.OutputFormat = resources.GetString("TextBox409.OutputFormat")
        Me.TextBox409.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox409.Text = "99"
        Me.TextBox409.Top = 4.860236!
        Me.TextBox409.Width = 0.2795276!
        '
        'TextBox410
        '
        Me.TextBox410.DataField = "DATA11_27"
        Me.TextBox410.Height = 0.3149606!
        Me.TextBox410.Left = 8.534258!
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.OutputFormat = resources.GetString("TextBox410.OutputFormat")
        Me.TextBox410.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox410.Text = "99"
        Me.TextBox410.Top = 4.860236!
        Me.TextBox410.Width = 0.2795276!
        '
        'TextBox411
        '
        Me.TextBox411.DataField = "DATA11_26"
        Me.TextBox411.Height = 0.3149606!
        Me.TextBox411.Left = 8.25473!
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.OutputFormat = resources.GetString("TextBox411.OutputFormat")
        Me.TextBox411.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox411.Text = "99"
        Me.TextBox411.Top = 4.860236!
        Me.TextBox411.Width = 0.2795276!
        '
        'TextBox412
        '
        Me.TextBox412.DataField = "月名12"
        Me.TextBox412.Height = 0.3149606!
        Me.TextBox412.Left = 0.1165366!
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.OutputFormat = resources.GetString("TextBox412.OutputFormat")
        Me.TextBox412.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox412.Text = "99"
        Me.TextBox412.Top = 5.175196!
        Me.TextBox412.Width = 1.15!
        '
        'TextBox413
        '
        Me.TextBox413.DataField = "DATA12_6"
        Me.TextBox413.Height = 0.3149606!
        Me.TextBox413.Left = 2.664175!
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.OutputFormat = resources.GetString("TextBox413.OutputFormat")
        Me.TextBox413.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox413.Text = "99"
        Me.TextBox413.Top = 5.175196!
        Me.TextBox413.Width = 0.2795275!
        '
        'TextBox414
        '
        Me.TextBox414.DataField = "DATA12_5"
        Me.TextBox414.Height = 0.3149606!
        Me.TextBox414.Left = 2.384646!
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.OutputFormat = resources.GetString("TextBox414.OutputFormat")
        Me.TextBox414.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox414.Text = "99"
        Me.TextBox414.Top = 5.175196!
        Me.TextBox414.Width = 0.2795275!
        '
        'TextBox415
        '
        Me.TextBox415.DataField = "DATA12_4"
        Me.TextBox415.Height = 0.3149606!
        Me.TextBox415.Left = 2.10512!
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.OutputFormat = resources.GetString("TextBox415.OutputFormat")
        Me.TextBox415.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox415.Text = "99"
        Me.TextBox415.Top = 5.175196!
        Me.TextBox415.Width = 0.2795275!
        '
        'TextBox416
        '
        Me.TextBox416.DataField = "DATA12_3"
        Me.TextBox416.Height = 0.3149606!
        Me.TextBox416.Left = 1.825592!
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.OutputFormat = resources.GetString("TextBox416.OutputFormat")
        Me.TextBox416.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox416.Text = "99"
        Me.TextBox416.Top = 5.175196!
        Me.TextBox416.Width = 0.2795275!
        '
        'TextBox417
        '
        Me.TextBox417.DataField = "DATA12_2"
        Me.TextBox417.Height = 0.3149606!
        Me.TextBox417.Left = 1.546064!
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.OutputFormat = resources.GetString("TextBox417.OutputFormat")
        Me.TextBox417.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox417.Text = "99"
        Me.TextBox417.Top = 5.175196!
        Me.TextBox417.Width = 0.2795275!
        '
        'TextBox418
        '
        Me.TextBox418.DataField = "DATA12_1"
        Me.TextBox418.Height = 0.3149606!
        Me.TextBox418.Left = 1.266537!
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.OutputFormat = resources.GetString("TextBox418.OutputFormat")
        Me.TextBox418.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox418.Text = "99"
        Me.TextBox418.Top = 5.175196!
        Me.TextBox418.Width = 0.2795275!
        '
        'TextBox419
        '
        Me.TextBox419.DataField = "DATA12_12"
        Me.TextBox419.Height = 0.3149606!
        Me.TextBox419.Left = 4.341343!
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.OutputFormat = resources.GetString("TextBox419.OutputFormat")
        Me.TextBox419.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox419.Text = "99"
        Me.TextBox419.Top = 5.175196!
        Me.TextBox419.Width = 0.2795276!
        '
        'TextBox420
        '
        Me.TextBox420.DataField = "DATA12_11"
        Me.TextBox420.Height = 0.3149606!
        Me.TextBox420.Left = 4.061815!
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.OutputFormat = resources.GetString("TextBox420.OutputFormat")
        Me.TextBox420.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox420.Text = "99"
        Me.TextBox420.Top = 5.175196!
        Me.TextBox420.Width = 0.2795276!
        '
        'TextBox421
        '
        Me.TextBox421.DataField = "DATA12_10"
        Me.TextBox421.Height = 0.3149606!
        Me.TextBox421.Left = 3.782289!
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.OutputFormat = resources.GetString("TextBox421.OutputFormat")
        Me.TextBox421.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox421.Text = "99"
        Me.TextBox421.Top = 5.175196!
        Me.TextBox421.Width = 0.2795276!
        '
        'TextBox422
        '
        Me.TextBox422.DataField = "DATA12_9"
        Me.TextBox422.Height = 0.3149606!
        Me.TextBox422.Left = 3.502758!
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.OutputFormat = resources.GetString("TextBox422.OutputFormat")
        Me.TextBox422.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox422.Text = "99"
        Me.TextBox422.Top = 5.175196!
        Me.TextBox422.Width = 0.2795276!
        '
        'TextBox423
        '
        Me.TextBox423.DataField = "DATA12_8"
        Me.TextBox423.Height = 0.3149606!
        Me.TextBox423.Left = 3.223229!
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.OutputFormat = resources.GetString("TextBox423.OutputFormat")
    End Sub
End Class
