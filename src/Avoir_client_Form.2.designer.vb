Partial Class Avoir_client_Form
    Inherits System.Windows.Forms.Form

End Class
