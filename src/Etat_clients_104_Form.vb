Imports Microsoft.Reporting.WinForms

''' <summary>
''' Etat des clients 104: the clients sold to over the period (the year by default), each with
''' its tax identifiers (RC, NIF, article d'imposition, NIS) and its sales HT, printed through
''' the report viewer.
''' </summary>
Public Class Etat_clients_104_Form

    ''' <summary>
    ''' This in-memory table is built at load, holds one row per client row returned by the sales
    ''' query, and is the data source behind Etat_clients_104BindingSource.
    ''' </summary>
    Private ReadOnly Etat_clients_104 As New DataTable("Etat_clients_104")

    Private Sub Etat_clients_104_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClientTableAdapter.Connection = Demmarage_Form.con
        Etat_ventes_par_clientTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        ' The seven identifying columns are untyped, which makes them strings. Only total_vente is
        ' typed Decimal.
        For Each c As String In {"code_client", "nom_client", "adresse_client", "registre_client", "mf_client", "ai_client", "Nis"}
            Etat_clients_104.Columns.Add(c)
        Next
        Etat_clients_104.Columns.Add("total_vente", GetType(Decimal))
        Etat_clients_104BindingSource.DataSource = Etat_clients_104
        ' The default period is the whole year of ex, built as "20" followed by ex. For example,
        ' with ex = 24 it runs from 01/01/2024 to 31/12/2024.
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        d2.Text = "31/12/20" & Demmarage_Form.ex.ToString
        ' The search runs once at load, so the report opens already filled for the default year.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Either unreadable date stops the search before any query runs.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim du As Date = CDate(d1.Text)
        Dim au As Date = CDate(d2.Text)
        ' The client table is refilled on each search so that FindByidf_client also finds clients
        ' added since the form opened.
        ClientTableAdapter.Fill(Renvora2017DataSet.client)
        Etat_ventes_par_clientTableAdapter.Fill(Statistiques_DataSet.Etat_ventes_par_client, du, au, Demmarage_Form.ex)
        Etat_clients_104.Clear()
        Dim tot As Decimal = 0
        For Each v As Statistiques_DataSet.Etat_ventes_par_clientRow In Statistiques_DataSet.Etat_ventes_par_client
            Dim c As Renvora2017DataSet.clientRow = Renvora2017DataSet.client.FindByidf_client(v.idf_client)
            ' Code, name and address come from the sales row. The tax identifiers come from the
            ' client record looked up by idf_client.
            Etat_clients_104.Rows.Add(v("code_client"), v("nom_client"), v("adresse_client"), c("registre_client"), c("mf_client"), c("ai_client"), c("Nis"), v("total_vente"))
            ' A null total is kept as null in its row but left out of the grand total.
            If Not IsDBNull(v("total_vente")) Then tot += v("total_vente")
        Next
        tot_gener.Text = FormatNumber(tot, 2)

        Dim p1 As New ReportParameter With {.Name = "p1"}
        ' CStr turns each date into text in the current culture's date format before it is passed
        ' to the report.
        p1.Values.Add(CStr(du))
        Dim p2 As New ReportParameter With {.Name = "p2"}
        p2.Values.Add(CStr(au))
        ReportViewer1.LocalReport.SetParameters(p1)
        ReportViewer1.LocalReport.SetParameters(p2)
        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub

End Class
