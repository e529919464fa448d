''' <summary>
''' On load, gives each table adapter the Demmarage_Form.con connection before filling socite and
''' Liste_clients in DataSet_Eddition, then refreshes ReportViewer1 before setting its zoom to 100
''' percent.
''' </summary>
Public Class Liste_clients_Form

    Private Sub Liste_clients_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Liste_clientsTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_clientsTableAdapter.Fill(Me.DataSet_Eddition.Liste_clients)

        ReportViewer1.RefreshReport()

        ReportViewer1.ZoomPercent = 100
    End Sub
End Class
