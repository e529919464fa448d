''' <summary>
''' On load, points the socite and Liste_Fournisseurs table adapters at the Demmarage_Form.con
''' connection before filling DataSet_Eddition, then sets 100 percent zoom and refreshes
''' ReportViewer1.
''' </summary>
Public Class Liste_Fournisseurs_Form

    Private Sub Liste_Fournisseurs_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Liste_FournisseursTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_FournisseursTableAdapter.Fill(Me.DataSet_Eddition.Liste_Fournisseurs)
        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub

End Class
