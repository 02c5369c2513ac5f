'Form30 和 Form32 取消后返回的河道类型选择窗体，与 Form31 相同。
Public Class Form33
    Inherits Form31
End Class
