''' <summary>
''' Lets the user pick how a supplier credit report is shown. On load it fills the preferences table
''' through Demmarage_Form's shared connection and preselects C1. On click, C1 and the preference
''' flag format_zero together choose one of four report forms. Each form gets the current supplier
''' id from Fiche_credit_Fournisseur_Form and opens modally, and then this form closes.
''' </summary>
Public Class masque_credit_fournisseur_Form

    Private Sub masque_credit_fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is assigned before Fill so the query runs on the application's shared
        ' connection rather than the adapter's own.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.C1.Checked = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.C1.Checked = True Then
            ' Reads the current preferences row, which is the first row after Fill, so the table
            ' needs at least one row.
            If PreferencesBindingSource.Current("format_zero") = True Then
                With Etat_credit_fournisseur_2_Form
                    .pfour_idf = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Current("idf_four")
                    .ShowDialog()
                    .Refresh()
                    ' Runs only after the modal report is closed, because ShowDialog blocks until
                    ' then.
                    Me.Close()
                End With
            Else
                With Etat_credit_fournisseur_Form
                    .pfour_idf = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Current("idf_four")
                    .ShowDialog()
                    .Refresh()
                    Me.Close()
                End With
            End If
        Else
            If PreferencesBindingSource.Current("format_zero") = True Then
                With Etat_credit_fournisseur_Detail_2_Form
                    .pfour_idf = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Current("idf_four")
                    .ShowDialog()
                    .Refresh()
                    Me.Close()
                End With
            Else
                With Etat_credit_fournisseur_Detail_Form
                    .pfour_idf = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Current("idf_four")
                    .ShowDialog()
                    .Refresh()
                    Me.Close()
                End With
            End If
        End If

    End Sub

    Private Sub PreferencesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validating first pushes any pending control edits into the row, so EndEdit and UpdateAll
        ' save them.
        Me.ValidateChildren()
        Me.PreferencesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Renvora2017DataSet)

    End Sub

End Class
