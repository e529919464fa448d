Partial Public Class Demmarage_Form

    ''' <summary>
    ''' A3 and the dashboard Button2 open the same purchases journal.
    ''' </summary>
    Private Sub A3_Click(sender As Object, e As EventArgs) Handles A3.Click, Button2.Click
        Journal_des_AchatsForm.Show()
    End Sub

    Private Sub A4_Click(sender As Object, e As EventArgs) Handles A4.Click, ST7.Click
        Etat_achats_produit_Form.Show()
    End Sub

    ''' <summary>
    ''' ShowDialog opens this selection form modally, so the main form waits until it is closed,
    ''' while most other states here open modeless with Show.
    ''' </summary>
    Private Sub A5_Click(sender As Object, e As EventArgs) Handles A5.Click, ST6.Click
        Masque_Achats_Form.ShowDialog()
    End Sub

    Private Sub A6_Click(sender As Object, e As EventArgs) Handles A6.Click
        Etat_achats_par_Famille_Form.Show()
    End Sub

    Private Sub v8_Click(sender As Object, e As EventArgs) Handles v8.Click, Button1.Click
        Journal_des_ventesForm.Show()
    End Sub

    Private Sub v9_Click(sender As Object, e As EventArgs) Handles v9.Click, ST1.Click
        ' Modal like the purchases one above, so the main form is blocked until the dialog closes.
        Masque_ventes_Form.ShowDialog()
    End Sub

    Private Sub v10_Click(sender As Object, e As EventArgs) Handles v10.Click, ST2.Click
        Etat_ventes_produit_Form.Show()
    End Sub

    Private Sub v11_Click(sender As Object, e As EventArgs) Handles v11.Click, ST3.Click
        Etat_ventes_par_Famille_Form.Show()
    End Sub

    Private Sub v12_Click(sender As Object, e As EventArgs) Handles v12.Click, ST4.Click
        Etat_ventes_par_wilaya_Form.Show()
    End Sub

    Private Sub v13_Click(sender As Object, e As EventArgs) Handles v13.Click, ST5.Click
        Etat_ventes_par_Zone_Form.Show()
    End Sub

    ''' <summary>
    ''' ST9, ST10 and ETF each have a single entry, with no second control in their Handles clauses.
    ''' </summary>
    Private Sub ST9_Click(sender As Object, e As EventArgs) Handles ST9.Click
        Etat_clients_104_Form.Show()
    End Sub

    Private Sub ST10_Click(sender As Object, e As EventArgs) Handles ST10.Click
        G50_Form.Show()
    End Sub

    Private Sub ETF_Click(sender As Object, e As EventArgs) Handles ETF.Click
        Etat_Timbre_Fisc_Form.Show()
    End Sub

    ''' <summary>
    ''' The label and PictureBox1 open the active-orders list, while PictureBox2 beside them opens a
    ''' different form, commandes_act_Form.
    ''' </summary>
    Private Sub cmd_actives_Label_Click(sender As Object, e As EventArgs) Handles cmd_actives_Label.Click, PictureBox1.Click
        Liste_commandes_actives_Form.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        commandes_act_Form.Show()
    End Sub

    ''' <summary>
    ''' The label and PictureBox4 open the late-orders list, and PictureBox3 opens
    ''' commandes_retard_Form instead.
    ''' </summary>
    Private Sub cmd_depasse_Label_Click(sender As Object, e As EventArgs) Handles cmd_depasse_Label.Click, PictureBox4.Click
        cmd_en_retard_Form.Show()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        commandes_retard_Form.Show()
    End Sub

    ''' <summary>
    ''' The label and PictureBox10 open Bl_non_livre_Form, and PictureBox9 opens the separate
    ''' Bls_non_livre_Form.
    ''' </summary>
    Private Sub bl_non_livrer_Click(sender As Object, e As EventArgs) Handles bl_non_livrer.Click, PictureBox10.Click
        Bl_non_livre_Form.Show()
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Bls_non_livre_Form.Show()
    End Sub

End Class
