Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptYKU0811_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' TextBox42
    ''' </summary>
    Private WithEvents TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox43
    ''' </summary>
    Private WithEvents TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox44
    ''' </summary>
    Private WithEvents TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox45
    ''' </summary>
    Private WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_残時間数_後
    ''' </summary>
    Private WithEvents txt_残時間数_後 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox47
    ''' </summary>
    Private WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox49
    ''' </summary>
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox50
    ''' </summary>
    Private WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox51
    ''' </summary>
    Private WithEvents TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' lbl_残時間数_前
    ''' </summary>
    Private WithEvents lbl_残時間数_前 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_残時間数_前
    ''' </summary>
    Private WithEvents txt_残時間数_前 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line102
    ''' </summary>
    Private WithEvents Line102 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' TextBox3
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox48
    ''' </summary>
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox53
    ''' </summary>
    Private WithEvents TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox54
    ''' </summary>
    Private WithEvents TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox55
    ''' </summary>
    Private WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox56
    ''' </summary>
    Private WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox57
    ''' </summary>
    Private WithEvents TextBox57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox58
    ''' </summary>
    Private WithEvents TextBox58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox59
    ''' </summary>
    Private WithEvents TextBox59 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox60
    ''' </summary>
    Private WithEvents TextBox60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox61
    ''' </summary>
    Private WithEvents TextBox61 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox62
    ''' </summary>
    Private WithEvents TextBox62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox63
    ''' </summary>
    Private WithEvents TextBox63 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox64
    ''' </summary>
    Private WithEvents TextBox64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox65
    ''' </summary>
    Private WithEvents TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox66
    ''' </summary>
    Private WithEvents TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox67
    ''' </summary>
    Private WithEvents TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox68
    ''' </summary>
    Private WithEvents TextBox68 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox69
    ''' </summary>
    Private WithEvents TextBox69 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox70
    ''' </summary>
    Private WithEvents TextBox70 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox71
    ''' </summary>
    Private WithEvents TextBox71 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox72
    ''' </summary>
    Private WithEvents TextBox72 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox73
    ''' </summary>
    Private WithEvents TextBox73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox74
    ''' </summary>
    Private WithEvents TextBox74 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox75
    ''' </summary>
    Private WithEvents TextBox75 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox76
    ''' </summary>
    Private WithEvents TextBox76 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox77
    ''' </summary>
    Private WithEvents TextBox77 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox78
    ''' </summary>
    Private WithEvents TextBox78 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox79
    ''' </summary>
    Private WithEvents TextBox79 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox80
    ''' </summary>
    Private WithEvents TextBox80 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox81
    ''' </summary>
    Private WithEvents TextBox81 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox82
    ''' </summary>
    Private WithEvents TextBox82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox83
    ''' </summary>
    Private WithEvents TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox84
    ''' </summary>
    Private WithEvents TextBox84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox85
    ''' </summary>
    Private WithEvents TextBox85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox86
    ''' </summary>
    Private WithEvents TextBox86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox87
    ''' </summary>
    Private WithEvents TextBox87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox88
    ''' </summary>
    Private WithEvents TextBox88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox89
    ''' </summary>
    Private WithEvents TextBox89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox90
    ''' </summary>
    Private WithEvents TextBox90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox91
    ''' </summary>
    Private WithEvents TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox92
    ''' </summary>
    Private WithEvents TextBox92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox93
    ''' </summary>
    Private WithEvents TextBox93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line64
    ''' </summary>
    Private WithEvents Line64 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
