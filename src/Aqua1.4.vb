Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form
End Class
