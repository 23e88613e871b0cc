Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport
End Class
