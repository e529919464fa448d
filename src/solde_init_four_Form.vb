Imports System.Data.SqlClient
Public Class solde_init_four_Form
    ''' <summary>
    ''' Supplier id taken from the supplier list on load; it stays -1 when that list is empty, and
    ''' Button1 reuses it to reload after saving.
    ''' </summary>
    Public pfour_idf As Integer = -1
    Private Sub solde_init_four_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Count = 0 Then
            MsgBox("Attention ! La liste des Fournisseur est vide")
        Else
            pfour_idf = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Current("idf_four")
            Credit_init_fourTableAdapter.Connection = Demmarage_Form.con
            ' Loads the opening-balance row for the current supplier and the period value
            ' Demmarage_Form.ex.
            Credit_init_fourTableAdapter.Fill(Me.Tresorerie_DataSet.credit_init_four, pfour_idf, Demmarage_Form.ex)
            ' With no row yet, the column defaults make the new row start at amount 0, tied to
            ' this supplier and Demmarage_Form.ex.
            If CreditinitfourBindingSource.Count = 0 Then
                With Me.Tresorerie_DataSet.credit_init_four
                    .montantColumn.DefaultValue = 0
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .idf_fourColumn.DefaultValue = pfour_idf
                End With
                Try
                    CreditinitfourBindingSource.AddNew()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            MontantTextBox.Select()
        End If
    End Sub

  
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Integer = CreditinitfourBindingSource.Position
        Dim montant As Decimal
        ' A blank entry, or one that parses to zero such as "0", is written as 0 explicitly.
        If MontantTextBox.Text.Trim() = "" OrElse (Decimal.TryParse(MontantTextBox.Text, montant) AndAlso montant = 0) Then
            CreditinitfourBindingSource.Current("montant") = 0
        End If
        Try
            ValidateChildren()
            ' EndEdit commits the pending edit before Update sends it; on any error the message
            ' shows and the form stays open.
            CreditinitfourBindingSource.EndEdit()
            Credit_init_fourTableAdapter.Update(Me.Tresorerie_DataSet.credit_init_four)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Moving away and back on the supplier list, then restoring the saved position, nudges
        ' that form's bindings to refresh the current supplier.
        Dim tmp_pos As Integer = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Position
        Fiche_credit_Fournisseur_Form.FournisseurBindingSource.MoveNext()
        Fiche_credit_Fournisseur_Form.FournisseurBindingSource.MovePrevious()
        Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Position = tmp_pos
        Credit_init_fourTableAdapter.Fill(Me.Tresorerie_DataSet.credit_init_four, pfour_idf, Demmarage_Form.ex)
        Me.Close()
        CreditinitfourBindingSource.Position = i
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Cancel closes without saving anything.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
