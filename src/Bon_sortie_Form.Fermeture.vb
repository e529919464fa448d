' Clears ComboBox3's selection and resets ok_combo whenever the form closes.
Partial Public Class Bon_sortie_Form
    Inherits System.Windows.Forms.Form

    Private Sub Bon_sortie_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Index -1 means no item is selected.
        ComboBox3.SelectedIndex = -1
        ok_combo = False
    End Sub
End Class
