Partial Public Class Key
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated variables "
#End Region

End Class
