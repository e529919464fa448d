Partial Class Utilisateur_Form
    Inherits System.Windows.Forms.Form

End Class
