Partial Class Bon_de_Réception1_Form
    Inherits System.Windows.Forms.Form

End Class
