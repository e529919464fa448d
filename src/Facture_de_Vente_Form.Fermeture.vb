' Clears the ok_combo, leger and youba flags to False whenever this form closes.
Partial Public Class Facture_de_Vente_Form
    Inherits System.Windows.Forms.Form

    Private Sub Facture_de_Vente_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        leger = False
        youba = False
    End Sub

End Class
