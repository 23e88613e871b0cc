Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports AR2016 = AS_ActiveReports2016

Partial Public Class rptYKU0811_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    ' 帳票インスタンス
    Private m_Local As STRUCT_LOCAL
    ' データあるか
    Private m_NoPrintData As Boolean

    'ICC関数群
    Private m_clsICF As cls_PelnotraCommonFunction
    ''' <summary>
    ''' Both fields start as Nothing. Any member that uses them must run after an instance is
    ''' assigned, or it throws a NullReferenceException.
    ''' </summary>
    Private m_clsCMP As cls_YKU会社
    Private m_cls有給 As cls_有給管理

End Class
