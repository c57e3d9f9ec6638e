Partial Class CZTransfer
    Inherits System.Windows.Forms.UserControl

End Class
