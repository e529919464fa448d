''' <summary>Master data (Données): articles, clients, suppliers and their reference tables.</summary>
Public Class DonneesBaseTests

    <Fact>
    Public Sub Un_article_se_cree_avec_sa_marge_et_se_retrouve()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim vu As Integer = -1, ref As String = "", prix As String = ""
                         p.Quand(Of Produit_Form)(Sub(x)
                                                      Try
                                                          x.Nouveau_btn.PerformClick()
                                                          ref = x.Ref_prodTextBox.Text
                                                          x.enregistrer_btn.PerformClick()
                                                          Saisir(x.Libelle_prodTextBox, "Text", "Clou de 8")
                                                          x.ComboBox1.SelectedIndex = -1
                                                          x.enregistrer_btn.PerformClick()
                                                          x.ComboBox1.SelectedValue = 1 : x.ComboBox2.SelectedValue = 1 : x.ComboBox3.SelectedValue = 1
                                                          Saisir(x.Pu_achatTextBox, "Text", "60,5")
                                                          Saisir(x.Marge_gTextBox, "Text", "20")
                                                          x.ValidateChildren()
                                                          prix = x.Pu_ht_grosTextBox.Text
                                                          Saisir(x.Stock_minTextBox, "Text", "10")
                                                          Saisir(x.Stock_maxTextBox, "Text", "100")
                                                          x.enregistrer_btn.PerformClick()
                                                          x.RechTextBox.Text = "clou"
                                                          vu = x.ProduitBindingSource.Count
                                                      Catch ex As Exception
                                                          prix = ex.ToString()
                                                      Finally
                                                          x.fermer_btn.PerformClick()
                                                      End Try
                                                  End Sub)
                         f.D3.PerformClick()
                         Assert.Equal("00001", ref)
                         Assert.Equal(1, vu)
                         Assert.Equal({" Attention ! Veuillez renseigner le champ <Désignation>", " Attention ! Veuillez renseigner le champ <Famille>"}, p.Messages.Where(Function(m) m.Contains("Attention")).ToArray())
                         Assert.Equal("00001|Clou de 8|1|1|1|60.5|20.0|72.6|10.0|100.0", Requete("SELECT ref_prod||'|'||libelle_prod||'|'||idf_fam||'|'||idf_um||'|'||mag_idf||'|'||pu_achat||'|'||marge_g||'|'||pu_ht_gros||'|'||stock_min||'|'||stock_max FROM produit"))
                         Assert.Equal("72,6", prix.TrimEnd("0"c).TrimEnd(","c))
                     End Using
                 End Sub)
    End Sub


    <Fact>
    Public Sub Un_fournisseur_se_cree_avec_son_solde_initial()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         f.D6.PerformClick()
                         Dim x = IxroRa.My.MyProject.Forms.Fournisseur_Form
                         x.Nouveau_btn.PerformClick()
                         x.enregistrer_btn.PerformClick()
                         Saisir(x.Nom_fourTextBox, "Text", "Quincaillerie Nord")
                         x.enregistrer_btn.PerformClick()
                         Assert.Contains(" Attention ! Veuillez renseigner le champ <Raison Social>", p.Messages)
                         Assert.Equal("Quincaillerie Nord", Requete("SELECT nom_four FROM fournisseur"))
                         f.bt3.PerformClick()
                         IxroRa.My.MyProject.Forms.Fiche_credit_Fournisseur_Form.solde_init_Button.PerformClick()
                         Saisir(IxroRa.My.MyProject.Forms.solde_init_four_Form.MontantTextBox, "Text", "150000")
                         IxroRa.My.MyProject.Forms.solde_init_four_Form.Button1.PerformClick()
                         Assert.Equal(150000.0, CDbl(Requete("SELECT montant FROM credit_init_four WHERE idf_four = (SELECT idf_four FROM fournisseur) AND ex = '26'")))
                     End Using
                 End Sub)
    End Sub

End Class
