Public Class modifier_reglement_client_Form
    Private Sub modifier_reglement_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lists come first: under Mono a combo shows the row's value only if its list was
        ' filled before the row.
        Me.Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Me.Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.Reglement_clTableAdapter.Connection = Demmarage_Form.con
        Me.Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        'rch selon chq model
        Dim rch As Integer, pos As Integer
        ' The row to edit is looked up by the idf_reg_cl of the payment currently selected on the
        ' customer account screen, so that screen must have a current row.
        rch = Fiche_credir_client_Form.Reglement_clBindingSource.Current("idf_reg_cl")
        pos = Me.Reglement_clBindingSource.Find("idf_reg_cl", rch)
        Me.Reglement_clBindingSource.Position = pos
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub valider_Button_Click(sender As Object, e As EventArgs) Handles valider_Button.Click

        'deplacer la position upres modification 
        Dim i As Integer = Fiche_credir_client_Form.Reglement_clBindingSource.Position
        'modif 
        Try
            ' Validate pushes pending control edits, including the amount bound on validation,
            ' into the row before EndEdit and Update.
            Me.ValidateChildren()
            Me.Reglement_clBindingSource.EndEdit()
            Me.Reglement_clTableAdapter.Update(Me.Renvora2017DataSet.reglement_cl)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try
        ' This refresh runs only after a successful update; Actualiser also recomputes the balance shown.
        Fiche_credir_client_Form.Actualiser.PerformClick()

        'rechargement 
        Fiche_credir_client_Form.Reglement_clTableAdapter.Fill(Fiche_credir_client_Form.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        'Fiche client 
        Fiche_credir_client_Form.Reglement_clBindingSource.Position = i
        Me.Close()
    End Sub
End Class
