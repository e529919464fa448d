''' <summary>
''' Fills two report tables for the chosen client and date range and redraws the report; loading
''' first points every table adapter at Demmarage_Form's shared connection and sets defaults.
''' </summary>
Public Class Etat_des_Livraisons_Form

    Private Sub Etat_des_Livraisons_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Total_remise_clientTableAdapter.Connection = Demmarage_Form.con
        Etat_des_LivraisonsTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        ' Once the clients are loaded, the first one is chosen.
        ComboBox1.SelectedIndex = ClientBindingSource.Position
        ' The start date is January 1 of the year formed by "20" plus Demmarage_Form.ex; for
        ' example, "24" gives "01-01-2024".
        d1.Text = "01-01-20" & Demmarage_Form.ex
        d2.Text = CStr(Date.Today)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If either date fails IsDate, the handler stops before anything is filled.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim i As Integer
        i = ComboBox1.SelectedValue
        ' The same client value i goes to both fills, but it sits in a different argument position
        ' in each.
        Me.Etat_des_LivraisonsTableAdapter.Fill(Me.Autres_DataSet.Etat_des_Livraisons, i, CDate(d1.Text), CDate(d2.Text))
        Me.Total_remise_clientTableAdapter.Fill(Me.Autres_DataSet.Total_remise_client, CDate(d1.Text), CDate(d2.Text), Demmarage_Form.ex, i)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
