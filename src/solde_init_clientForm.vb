''' <summary>
''' Loads the opening credit row for the client that is current in Fiche_credir_client_Form, for
''' exercise Demmarage_Form.ex, over Demmarage_Form's shared connection. If no row exists, it adds
''' one with an amount of 0. Button1 saves the edit through the table adapter, then moves the client
''' binding source away and back to its saved position. Button2 closes the form with Cancel.
''' </summary>
Public Class solde_init_clientForm

    Private Sub solde_init_clientForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Fiche_credir_client_Form.ClientBindingSource.Count = 0 Then
            MsgBox("Attention ! La liste des clients est vide")
        Else
            Dim num_client As Integer
            num_client = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")

            Me.Credit_init_clientTableAdapter.Connection = Demmarage_Form.con
            Me.Credit_init_clientTableAdapter.Fill(Me.Tresorerie_DataSet.credit_init_client, num_client, Demmarage_Form.ex)

            ' When this client has no row for this exercise, the column defaults are set first, so
            ' AddNew creates a row with montant 0, the current ex and the client id.
            If Me.Credit_init_clientBindingSource.Count = 0 Then
                With Me.Tresorerie_DataSet.credit_init_client
                    .montantColumn.DefaultValue = 0
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .idf_clientColumn.DefaultValue = num_client
                End With
                Try
                    Me.Credit_init_clientBindingSource.AddNew()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            Me.MontantTextBox.Select()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim montant As Decimal
        ' A blank entry, or one that parses to zero, stores 0 in the current row explicitly.
        If String.IsNullOrWhiteSpace(Me.MontantTextBox.Text) OrElse (Decimal.TryParse(Me.MontantTextBox.Text, montant) AndAlso montant = 0) Then Me.Credit_init_clientBindingSource.Current("montant") = 0
        Try
            Me.ValidateChildren()
            Me.Credit_init_clientBindingSource.EndEdit()
            Me.Credit_init_clientTableAdapter.Update(Me.Tresorerie_DataSet.credit_init_client)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure, the form stays open so the amount can be corrected.
            Exit Sub
        End Try

        Dim n As Integer = Fiche_credir_client_Form.ClientBindingSource.Position
        Fiche_credir_client_Form.ClientBindingSource.MoveNext()
        Fiche_credir_client_Form.ClientBindingSource.MovePrevious()
        ' When the client is on the last record, MoveNext does not move and MovePrevious steps
        ' back one, so the saved position n is set again explicitly.
        Fiche_credir_client_Form.ClientBindingSource.Position = n
        Me.Close()
    End Sub
End Class
