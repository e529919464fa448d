''' <summary>
''' Loads the movement report for the movement selected on Inventaire_Demarrage_Form, plus the store
''' list, over the shared connection, then shows the report at full zoom.
''' </summary>
Public Class Inventaire_Form

    Private Sub Inventaire_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        ' The selected row's mvt_idf, converted to Integer, and Demmarage_Form.ex are the fill
        ' parameters, so a row must be current when this form opens.
        Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, CInt(Inventaire_Demarrage_Form.MouvementsBindingSource.Current("mvt_idf")), Demmarage_Form.ex)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ' Reloads the report with the same parameters as the load handler.
        Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, CInt(Inventaire_Demarrage_Form.MouvementsBindingSource.Current("mvt_idf")), Demmarage_Form.ex)
    End Sub


End Class
