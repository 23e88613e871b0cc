Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Barcode

Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Activeレポートデザイナで追加した変数等"
#End Region
End Class
