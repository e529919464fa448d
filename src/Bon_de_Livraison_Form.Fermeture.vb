' Resets four flags to False each time this form finishes closing.
Partial Public Class Bon_de_Livraison_Form
    Inherits System.Windows.Forms.Form

    Private Sub Bon_de_Livraison_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        leger = False
        var = False
        youba = False
    End Sub

End Class
