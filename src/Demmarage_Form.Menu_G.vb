Partial Public Class Demmarage_Form

    ''' <summary>
    ''' The option Client/Fournisseur (preferences.format_zero) picks the '1' states, which also
    ''' net each balance against the other side. Preferences are read again so a change made in
    ''' Paramétrage counts at once.
    ''' </summary>
    Private Function Option_Client_Fournisseur() As Boolean
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        ' Without a preferences row, Current has nothing to read, so the plain states are used.
        If PreferencesBindingSource.Count = 0 Then Return False
        Return PreferencesBindingSource.Current("format_zero") = True
    End Function

    Private Sub T1_Click(sender As Object, e As EventArgs) Handles T1.Click, Button3.Click
        ' T1 and Button3 both go through the option, so the menu and the dashboard always open the
        ' same receivables state.
        If Option_Client_Fournisseur() Then
            Etat_des_creances1_Form.Show()
        Else
            Etat_des_creances_Form.Show()
        End If
    End Sub

    Private Sub T2_Click(sender As Object, e As EventArgs) Handles T2.Click, Button4.Click
        ' Same choice for debts: set gives Etat_des_Dettes1_Form, unset gives
        ' Etat_des_Dettes_Form.
        If Option_Client_Fournisseur() Then
            Etat_des_Dettes1_Form.Show()
        Else
            Etat_des_Dettes_Form.Show()
        End If
    End Sub

    Private Sub T3_Click(sender As Object, e As EventArgs) Handles T3.Click, bt12.Click
        ' The remaining handlers open their forms unconditionally and do not depend on the option.
        Charges_entreprise_Form.Show()
    End Sub

    Private Sub T4_Click(sender As Object, e As EventArgs) Handles T4.Click
        caisse_entreprise_Form.Show()
    End Sub

    Private Sub T5_Click(sender As Object, e As EventArgs) Handles T5.Click
        mvt_caisse_Form.Show()
    End Sub

    Private Sub T9_Click(sender As Object, e As EventArgs) Handles T9.Click
        Transfert_Fond_Form.Show()
    End Sub

    Private Sub T6_Click(sender As Object, e As EventArgs) Handles T6.Click, Button6.Click
        Liste_Reglements_Clients_Form.Show()
    End Sub

    Private Sub T7_Click(sender As Object, e As EventArgs) Handles T7.Click
        liste_reglements_fournisseur_Form.Show()
    End Sub

    Private Sub T8_Click(sender As Object, e As EventArgs) Handles T8.Click, Button5.Click
        Caisse_Journaliere_Form.Show()
    End Sub

    ''' <summary>
    ''' bt7 and bt3 are dashboard-only entries for the client and supplier credit sheets.
    ''' </summary>
    Private Sub bt7_Click(sender As Object, e As EventArgs) Handles bt7.Click
        Fiche_credir_client_Form.Show()
    End Sub

    Private Sub bt3_Click(sender As Object, e As EventArgs) Handles bt3.Click
        Fiche_credit_Fournisseur_Form.Show()
    End Sub

End Class
