Partial Class Facture_avoir_Form
    Inherits System.Windows.Forms.Form

End Class
