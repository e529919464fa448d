''' <summary>
''' Loads invoices filtered by Demmarage_Form.ex and the idf_client of Facture_avoir_Form's current
''' movement, so that form needs a current row first; OK returns DialogResult.OK to the caller.
''' </summary>
Public Class Liste_Factures_Form
    Private Sub Liste_Factures_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter reuses the shared connection, which must be set before Fill runs.
        Me.Liste_FacturesTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_FacturesTableAdapter.Fill(Me.DataSet_Divers.Liste_Factures, Demmarage_Form.ex, Facture_avoir_Form.MouvementsBindingSource.Current("idf_client"))

    End Sub

    ''' <summary>
    ''' The empty handler suppresses the grid's default data-error dialog.
    ''' </summary>
    Private Sub Liste_FacturesDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_FacturesDataGridView.DataError

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Annuler_Button_Click(sender As Object, e As EventArgs) Handles Annuler_Button.Click
        Me.Close()
    End Sub

End Class
