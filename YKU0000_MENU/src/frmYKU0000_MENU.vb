' Designer-side part of the menu form: it supplies disposal, which releases the designer component
' container before base form cleanup, and declares form-level constants and a local state field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not finalization, and only if the
            ' designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base form cleanup still runs when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region "変数定義"

    Const CN_APPNAME As String = "有給管理君"

    Const CN_UPDATE_MAX As Integer = 5

    Const CN_ROW_HEIGHT As Integer = 35

    Const CN_MAX利用状況数 As Integer = 40

    Const SECRET_WORD As String = "00000000"

    Dim m_Local As STRUCT_LOCAL

#End Region

End Class
