Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptYKU0810_有給管理簿_個人))
        CType(Me.TextBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox437, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox440, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox441, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox438, Me.TextBox406, Me.TextBox374, Me.TextBox342, Me.TextBox310, Me.TextBox278, Me.TextBox246, Me.TextBox214, Me.TextBox182, Me.TextBox150, Me.TextBox118, Me.TextBox26, Me.txt_月名, Me.txt_出勤時間, Me.txt_口座番号, Me.txt_口座種別名, Me.txt_支店名, Me.txt_銀行名, Me.txt_1日, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox92, Me.TextBox93, Me.TextBox87, Me.TextBox91, Me.TextBox89, Me.TextBox88, Me.TextBox90, Me.TextBox86, Me.TextBox80, Me.TextBox84, Me.TextBox79, Me.TextBox85, Me.TextBox83, Me.TextBox78, Me.TextBox82, Me.TextBox77, Me.TextBox81, Me.TextBox76, Me.TextBox64, Me.TextBox69, Me.TextBox74, Me.TextBox65, Me.TextBox70, Me.TextBox75, Me.TextBox68, Me.TextBox73, Me.TextBox67, Me.TextBox66, Me.TextBox72, Me.TextBox71, Me.TextBox63, Me.txt_付与基準日, Me.Label16, Me.Label14, Me.Label4, Me.Label, Me.Label17, Me.Label11, Me.Label9, Me.Label10, Me.txt_年度, Me.Line, Me.txt_印刷日, Me.Label20, Me.Label8, Me.Label28, Me.txt_Page, Me.txt_MaxPage, Me.txt_年度開始, Me.Label1, Me.Label2, Me.txt_年度終了, Me.Label3, Me.TextBox1, Me.TextBox2, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Line5, Me.Line3, Me.Line7, Me.Line6, Me.Line4, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.lbl_残時間数_後, Me.Line30, Me.Line98, Me.Label6, Me.Label7, Me.Label62, Me.Label66, Me.Line8, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.Line22, Me.txt_残時間数_後, Me.TextBox47, Me.Line24, Me.Line23, Me.Line26, Me.Line27, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.Line99, Me.Line100, Me.Line101, Me.lbl_残時間数_前, Me.Line29, Me.txt_残時間数_前, Me.Line1, Me.Line102, Me.TextBox3, Me.TextBox48, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.Line9, Me.Line12, Me.Line15, Me.Line16, Me.Line13, Me.Line14, Me.Line11, Me.Line10, Me.Line17, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line28, Me.Line31, Me.PageBreak1, Me.TextBox46, Me.TextBox52, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox139, Me.TextBox140, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Me.TextBox145, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox215, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox221, Me.TextBox222, Me.TextBox223, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.TextBox232, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox239, Me.TextBox240, Me.TextBox241, Me.TextBox242, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250, Me.TextBox251, Me.TextBox252, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox279, Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.TextBox287, Me.TextBox288, Me.TextBox289, Me.TextBox290, Me.TextBox291, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox295, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox311, Me.TextBox312, Me.TextBox313, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox328, Me.TextBox329, Me.TextBox330, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox338, Me.TextBox339, Me.TextBox340, Me.TextBox341, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351, Me.TextBox352, Me.TextBox353, Me.TextBox354, Me.TextBox355, Me.TextBox356, Me.TextBox357, Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox362, Me.TextBox363, Me.TextBox364, Me.TextBox365, Me.TextBox366, Me.TextBox367, Me.TextBox368, Me.TextBox369, Me.TextBox370, Me.TextBox371, Me.TextBox372, Me.TextBox373, Me.TextBox375, Me.TextBox376, Me.TextBox377, Me.TextBox378, Me.TextBox379, Me.TextBox380, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385, Me.TextBox386, Me.TextBox387, Me.TextBox388, Me.TextBox389, Me.TextBox390, Me.TextBox391, Me.TextBox392, Me.TextBox393, Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox398, Me.TextBox399, Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.TextBox403, Me.TextBox404, Me.TextBox405, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411, Me.TextBox412, Me.TextBox413, Me.TextBox414, Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox422, Me.TextBox423, Me.TextBox424, Me.TextBox425, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox439, Me.TextBox440, Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.Line2, Me.Line25, Me.Line65, Me.Line66, Me.Line67, Me.Line68, Me.Line69, Me.Line70, Me.Line71, Me.Line72, Me.Line73, Me.Line74, Me.Line32, Me.Line47, Me.Line46, Me.Line42, Me.Line41, Me.Line37, Me.Line36, Me.Line44, Me.Line45, Me.Line38, Me.Line33, Me.Line51, Me.Line52, Me.Line57, Me.Line50, Me.Line55, Me.Line49, Me.Line54, Me.Line48, Me.Line53, Me.Line64, Me.Line61, Me.Line62, Me.Line63, Me.Line60, Me.Line59, Me.Line58, Me.Line56, Me.Line43, Me.Line39, Me.Line40, Me.Line34, Me.Line35})
        Me.Detail.Height = 5.90415!
        Me.Detail.Name = "Detail"
        '
        'TextBox438
        '
        Me.TextBox438.DataField = "DATA12_31"
        Me.TextBox438.Height = 0.3149606!
        Me.TextBox438.Left = 9.652376!
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.OutputFormat = resources.GetString("TextBox438.OutputFormat")
        Me.TextBox438.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox438.Text = "99"
        Me.TextBox438.Top = 5.175196!
        Me.TextBox438.Width = 0.2795276!
        '
        'TextBox406
        '
        Me.TextBox406.DataField = "DATA11_31"
        Me.TextBox406.Height = 0.3149606!
        Me.TextBox406.Left = 9.652376!
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.OutputFormat = resources.GetString("TextBox406.OutputFormat")
        Me.TextBox406.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox406.Text = "99"
        Me.TextBox406.Top = 4.860236!
        Me.TextBox406.Width = 0.2795276!
        '
        'TextBox374
        '
        Me.TextBox374.DataField = "DATA10_31"
        Me.TextBox374.Height = 0.3149606!
        Me.TextBox374.Left = 9.652376!
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.OutputFormat = resources.GetString("TextBox374.OutputFormat")
        Me.TextBox374.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox374.Text = "99"
        Me.TextBox374.Top = 4.545276!
        Me.TextBox374.Width = 0.2795276!
        '
        'TextBox342
        '
        Me.TextBox342.DataField = "DATA9_31"
        Me.TextBox342.Height = 0.3149606!
        Me.TextBox342.Left = 9.65237!
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.OutputFormat = resources.GetString("TextBox342.OutputFormat")
        Me.TextBox342.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox342.Text = "99"
        Me.TextBox342.Top = 4.230315!
        Me.TextBox342.Width = 0.2795276!
        '
        'TextBox310
        '
        Me.TextBox310.DataField = "DATA8_31"
        Me.TextBox310.Height = 0.3149606!
        Me.TextBox310.Left = 9.652378!
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.OutputFormat = resources.GetString("TextBox310.OutputFormat")
        Me.TextBox310.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox310.Text = "99"
        Me.TextBox310.Top = 3.915353!
        Me.TextBox310.Width = 0.2795276!
        '
        'TextBox278
        '
        Me.TextBox278.DataField = "DATA7_31"
        Me.TextBox278.Height = 0.3149606!
        Me.TextBox278.Left = 9.652372!
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.OutputFormat = resources.GetString("TextBox278.OutputFormat")
        Me.TextBox278.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox278.Text = "99"
        Me.TextBox278.Top = 3.600393!
        Me.TextBox278.Width = 0.2795276!
        '
        'TextBox246
        '
        Me.TextBox246.DataField = "DATA6_31"
        Me.TextBox246.Height = 0.3149606!
        Me.TextBox246.Left = 9.652372!
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.OutputFormat = resources.GetString("TextBox246.OutputFormat")
        Me.TextBox246.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox246.Text = "99"
        Me.TextBox246.Top = 3.285433!
        Me.TextBox246.Width = 0.2795276!
        '
        'TextBox214
        '
        Me.TextBox214.DataField = "DATA5_31"
        Me.TextBox214.Height = 0.3149606!
        Me.TextBox214.Left = 9.652365!
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.OutputFormat = resources.GetString("TextBox214.OutputFormat")
        Me.TextBox214.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox214.Text = "99"
        Me.TextBox214.Top = 2.970473!
        Me.TextBox214.Width = 0.2795276!
        '
        'TextBox182
        '
        Me.TextBox182.DataField = "DATA4_31"
        Me.TextBox182.Height = 0.3149606!
        Me.TextBox182.Left = 9.652372!
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.OutputFormat = resources.GetString("TextBox182.OutputFormat")
        Me.TextBox182.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox182.Text = "99"
        Me.TextBox182.Top = 2.655512!
        Me.TextBox182.Width = 0.2795276!
        '
        'TextBox150
        '
        Me.TextBox150.DataField = "DATA3_31"
        Me.TextBox150.Height = 0.3149606!
        Me.TextBox150.Left = 9.652365!
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.OutputFormat = resources.GetString("TextBox150.OutputFormat")
        Me.TextBox150.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox150.Text = "99"
        Me.TextBox150.Top = 2.340551!
        Me.TextBox150.Width = 0.2795276!
        '
        'TextBox118
        '
        Me.TextBox118.DataField = "DATA2_31"
        Me.TextBox118.Height = 0.3149606!
        Me.TextBox118.Left = 9.652365!
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.OutputFormat = resources.GetString("TextBox118.OutputFormat")
        Me.TextBox118.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox118.Text = "99"
        Me.TextBox118.Top = 2.025591!
        Me.TextBox118.Width = 0.2795276!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "DATA1_31"
        Me.TextBox26.Height = 0.3149606!
        Me.TextBox26.Left = 9.652363!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox26.Text = "99"
        Me.TextBox26.Top = 1.71063!
        Me.TextBox26.Width = 0.2795276!
        '
        'txt_月名
        '
        Me.txt_月名.DataField = "月名1"
        Me.txt_月名.Height = 0.3149606!
        Me.txt_月名.Left = 0.1165366!
        Me.txt_月名.Name = "txt_月名"
        Me.txt_月名.OutputFormat = resources.GetString("txt_月名.OutputFormat")
        Me.txt_月名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_月名.Text = "99"
        Me.txt_月名.Top = 1.71063!
        Me.txt_月名.Width = 1.15!
        '
        'txt_出勤時間
        '
        Me.txt_出勤時間.DataField = "DATA1_6"
        Me.txt_出勤時間.Height = 0.3149606!
        Me.txt_出勤時間.Left = 2.664175!
        Me.txt_出勤時間.Name = "txt_出勤時間"
        Me.txt_出勤時間.OutputFormat = resources.GetString("txt_出勤時間.OutputFormat")
        Me.txt_出勤時間.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_出勤時間.Text = "99"
        Me.txt_出勤時間.Top = 1.71063!
        Me.txt_出勤時間.Width = 0.2795275!
        '
        'txt_口座番号
        '
        Me.txt_口座番号.DataField = "DATA1_5"
        Me.txt_口座番号.Height = 0.3149606!
        Me.txt_口座番号.Left = 2.384646!
        Me.txt_口座番号.Name = "txt_口座番号"
        Me.txt_口座番号.OutputFormat = resources.GetString("txt_口座番号.OutputFormat")
        Me.txt_口座番号.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_口座番号.Text = "99"
        Me.txt_口座番号.Top = 1.71063!
        Me.txt_口座番号.Width = 0.2795275!
        '
        'txt_口座種別名
        '
        Me.txt_口座種別名.DataField = "DATA1_4"
        Me.txt_口座種別名.Height = 0.3149606!
        Me.txt_口座種別名.Left = 2.10512!
        Me.txt_口座種別名.Name = "txt_口座種別名"
        Me.txt_口座種別名.OutputFormat = resources.GetString("txt_口座種別名.OutputFormat")
        Me.txt_口座種別名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_口座種別名.Text = "99"
        Me.txt_口座種別名.Top = 1.71063!
        Me.txt_口座種別名.Width = 0.2795275!
        '
        'txt_支店名
        '
        Me.txt_支店名.DataField = "DATA1_3"
        Me.txt_支店名.Height = 0.3149606!
        Me.txt_支店名.Left = 1.825592!
        Me.txt_支店名.Name = "txt_支店名"
        Me.txt_支店名.OutputFormat = resources.GetString("txt_支店名.OutputFormat")
        Me.txt_支店名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_支店名.Text = "99"
        Me.txt_支店名.Top = 1.71063!
        Me.txt_支店名.Width = 0.2795275!
        '
        'txt_銀行名
        '
        Me.txt_銀行名.DataField = "DATA1_2"
        Me.txt_銀行名.Height = 0.3149606!
        Me.txt_銀行名.Left = 1.546064!
        Me.txt_銀行名.Name = "txt_銀行名"
        Me.txt_銀行名.OutputFormat = resources.GetString("txt_銀行名.OutputFormat")
        Me.txt_銀行名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_銀行名.Text = "99"
        Me.txt_銀行名.Top = 1.71063!
        Me.txt_銀行名.Width = 0.2795275!
        '
        'txt_1日
        '
        Me.txt_1日.DataField = "DATA1_1"
        Me.txt_1日.Height = 0.3149606!
        Me.txt_1日.Left = 1.266537!
        Me.txt_1日.Name = "txt_1日"
        Me.txt_1日.OutputFormat = resources.GetString("txt_1日.OutputFormat")
        Me.txt_1日.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_1日.Text = "99"
        Me.txt_1日.Top = 1.71063!
        Me.txt_1日.Width = 0.2795275!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "DATA1_12"
        Me.TextBox7.Height = 0.3149606!
        Me.TextBox7.Left = 4.34134!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox7.Text = "99"
        Me.TextBox7.Top = 1.71063!
        Me.TextBox7.Width = 0.2795276!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "DATA1_11"
        Me.TextBox8.Height = 0.3149606!
        Me.TextBox8.Left = 4.061812!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox8.Text = "99"
        Me.TextBox8.Top = 1.71063!
        Me.TextBox8.Width = 0.2795276!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "DATA1_10"
        Me.TextBox9.Height = 0.3149606!
        Me.TextBox9.Left = 3.782286!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox9.Text = "99"
        Me.TextBox9.Top = 1.71063!
        Me.TextBox9.Width = 0.2795276!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "DATA1_9"
        Me.TextBox10.Height = 0.3149606!
        Me.TextBox10.Left = 3.502758!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox10.Text = "99"
        Me.TextBox10.Top = 1.71063!
        Me.TextBox10.Width = 0.2795276!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "DATA1_8"
        Me.TextBox11.Height = 0.3149606!
        Me.TextBox11.Left = 3.223229!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox11.Text = "99"
        Me.TextBox11.Top = 1.71063!
        Me.TextBox11.Width = 0.2795276!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "DATA1_7"
        Me.TextBox12.Height = 0.3149606!
        Me.TextBox12.Left = 2.943703!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox12.Text = "99"
        Me.TextBox12.Top = 1.71063!
        Me.TextBox12.Width = 0.2795276!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "DATA1_18"
        Me.TextBox13.Height = 0.3149606!
        Me.TextBox13.Left = 6.018506!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox13.Text = "99"
        Me.TextBox13.Top = 1.71063!
        Me.TextBox13.Width = 0.2795276!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "DATA1_17"
        Me.TextBox14.Height = 0.3149606!
        Me.TextBox14.Left = 5.738978!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox14.Text = "99"
        Me.TextBox14.Top = 1.71063!
        Me.TextBox14.Width = 0.2795276!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "DATA1_16"
        Me.TextBox15.Height = 0.3149606!
        Me.TextBox15.Left = 5.459452!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox15.Text = "99"
        Me.TextBox15.Top = 1.71063!
        Me.TextBox15.Width = 0.2795276!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "DATA1_15"
        Me.TextBox16.Height = 0.3149606!
        Me.TextBox16.Left = 5.179923!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox16.Text = "99"
        Me.TextBox16.Top = 1.71063!
        Me.TextBox16.Width = 0.2795276!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "DATA1_14"
        Me.TextBox17.Height = 0.3149606!
        Me.TextBox17.Left = 4.900395!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox17.Text = "99"
        Me.TextBox17.Top = 1.71063!
        Me.TextBox17.Width = 0.2795276!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "DATA1_13"
        Me.TextBox18.Height = 0.3149606!
        Me.TextBox18.Left = 4.620869!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox18.Text = "99"
        Me.TextBox18.Top = 1.71063!
        Me.TextBox18.Width = 0.2795276!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "DATA1_24"
        Me.TextBox19.Height = 0.3149606!
        Me.TextBox19.Left = 7.695672!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox19.Text = "99"
        Me.TextBox19.Top = 1.71063!
        Me.TextBox19.Width = 0.2795276!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "DATA1_23"
        Me.TextBox20.Height = 0.3149606!
        Me.TextBox20.Left = 7.416144!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox20.Text = "99"
        Me.TextBox20.Top = 1.71063!
        Me.TextBox20.Width = 0.2795276!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "DATA1_22"
        Me.TextBox21.Height = 0.3149606!
        Me.TextBox21.Left = 7.136618!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox21.Text = "99"
        Me.TextBox21.Top = 1.71063!
        Me.TextBox21.Width = 0.2795276!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "DATA1_21"
        Me.TextBox22.Height = 0.3149606!
        Me.TextBox22.Left = 6.857089!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox22.Text = "99"
        Me.TextBox22.Top = 1.71063!
        Me.TextBox22.Width = 0.2795276!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "DATA1_20"
        Me.TextBox23.Height = 0.3149606!
        Me.TextBox23.Left = 6.577561!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox23.Text = "99"
        Me.TextBox23.Top = 1.71063!
        Me.TextBox23.Width = 0.2795276!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "DATA1_19"
        Me.TextBox24.Height = 0.3149606!
        Me.TextBox24.Left = 6.298035!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox24.Text = "99"
        Me.TextBox24.Top = 1.71063!
        Me.TextBox24.Width = 0.2795276!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "DATA1_25"
        Me.TextBox25.Height = 0.3149606!
        Me.TextBox25.Left = 7.975199!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox25.Text = "99"
        Me.TextBox25.Top = 1.71063!
        Me.TextBox25.Width = 0.2795276!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "DATA1_30"
        Me.TextBox27.Height = 0.3149606!
    End Sub

End Class
