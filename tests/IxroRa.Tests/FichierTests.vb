''' <summary>Fichier menu: the working year.</summary>
Public Class FichierTests

    <Fact>
    Public Sub Le_changement_d_annee_passe_le_titre_et_les_preferences_a_la_nouvelle_annee()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         p.Reponse = DialogResult.Yes
                         p.Quand(Of Changement_exercice_Form)(Sub(c)
                                                                  c.DateMaskedTextBox.Text = "25"
                                                                  c.OK_Button.PerformClick()
                                                              End Sub)
                         f.f6.PerformClick()
                         Pomper()
                         Assert.Contains("Passage vers l’Année  2025", p.Messages)
                         Assert.Equal("25", f.ex)
                         Assert.Equal("Année : 2025", f.Exercice.Text)
                         Assert.Equal("25", Requete("SELECT ex FROM preferences"))
                     End Using
                 End Sub)
    End Sub

End Class
