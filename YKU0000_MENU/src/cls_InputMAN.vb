''' <summary>
''' frmYKU9100 の入力補助クラス。フォームは m_clsINPUT として生成して持つだけで、まだどのメンバーも呼ばない。
''' </summary>
Public Class cls_InputMAN

End Class
