Partial Public Class Key
    Inherits System.Windows.Forms.Form


End Class
