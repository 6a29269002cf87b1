Partial Class frmConditionDetail
    Partial Public Class ComboItem
        Public Property Id As Short
        ''' <summary>
        ''' Name has no As clause, so its type is Object.
        ''' </summary>
        Public Property Name '名称
    End Class
End Class
