Partial Class Zahlungssystem
    Inherits System.Windows.Forms.UserControl

End Class
