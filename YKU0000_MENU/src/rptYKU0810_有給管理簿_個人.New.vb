' Constructs the section report, setting the no-print flag to False and creating three helper
' objects before the designer layout is initialized.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        m_NoPrintData = False
        m_clsICF = New cls_PelnotraCommonFunction()
        m_clsCMP = New cls_YKU会社()
        m_cls有給 = New cls_有給管理()
        InitializeComponent()
    End Sub

#Region "レイアウト項目"

#End Region

End Class
