'Form21 和 Form22 取消后返回的桥墩类型选择窗体，与 Form10 相同。
Public Class Form9
    Inherits Form10
End Class
