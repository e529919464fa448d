Imports Microsoft.Reporting.WinForms

''' <summary>
''' Form that loads G50 rows for a date range, totals their amount columns in code, and passes the
''' totals and derived figures to ReportViewer1 as text report parameters.
''' </summary>
Public Class G50_Form
    Private Sub G50_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter is pointed at the shared Demmarage_Form.con before its Fill, so the fills
        ' run on that connection.
        Me.preferencesTableAdapter.Connection = Demmarage_Form.con
        Me.preferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        ' G50TableAdapter gets its connection only here, so Button1_Click relies on Load having
        ' run before it fills.
        G50TableAdapter.Connection = Demmarage_Form.con
        ' The start date is 1 January of "20" followed by Demmarage_Form.ex, so ex must have two
        ' digits; ex = 17 gives 01/01/2017.
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        ' Today's date is stored as text in the current culture's format, and Button1_Click parses
        ' it back in that same format.
        d2.Text = Date.Today
        ' Runs the report once on opening, from the start of that year up to today.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If either box does not parse as a date, the method stops before filling, and the viewer
        ' keeps showing the previous report.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim d_1 As Date = d1.Text
        Dim d_2 As Date = d2.Text

        ' The loop below reads rows through G50BindingSource, so it sums whatever rows that source
        ' exposes after this Fill.
        G50TableAdapter.Fill(Statistiques_DataSet.G50, d_1, d_2)

        Dim ca19 As Decimal = 0
        Dim ca9 As Decimal = 0
        Dim ca0 As Decimal = 0

        Dim espece As Decimal = 0
        Dim timbre As Decimal = 0
        Dim tva9 As Decimal = 0
        Dim tva19 As Decimal = 0

        ca9 = 0
        ca19 = 0
        ca0 = 0
        espece = 0

        ' Every summed column must be non-null in every row, or the addition throws.
        For i As Integer = 0 To G50BindingSource.Count - 1
            ' Setting Position makes Current return row i. With zero rows the loop is skipped and
            ' every total stays 0.
            G50BindingSource.Position = i
            ca0 += G50BindingSource.Current("ht_0")
            ca9 += G50BindingSource.Current("ht_9")
            ca19 += G50BindingSource.Current("ht_19")
            timbre += G50BindingSource.Current("timbre")
            espece += G50BindingSource.Current("espece")
            ' tva9 and tva19 are summed from the ttc_9 and ttc_19 columns, not from separate tax
            ' columns.
            tva9 += G50BindingSource.Current("ttc_9")
            tva19 += G50BindingSource.Current("ttc_19")

        Next

        ' Example: ca9 = 1000, ca19 = 2000 and espece = 500 give ca_soumis = 2500, ref = 750, impo
        ' = 1750, t2 = 35 and t1 = 10.
        Dim ca_soumis As Decimal = (ca9 + ca19) - espece
        ' Multiplying a Decimal by a Double literal gives a Double, which is converted back to
        ' Decimal on assignment.
        Dim ref As Decimal = (ca_soumis * 0.3)
        Dim t1 As Decimal = (espece * 0.02)
        Dim impo As Decimal = (ca_soumis * 0.7)
        ' ti and tt copy impo and t2 so they can be sent as separate report parameters.
        Dim ti As Decimal = impo
        ' t2 is 2% of impo, so it equals 1.4% of ca_soumis. With ca_soumis = 2500 that is 35.
        Dim t2 As Decimal = (impo * 0.02)
        Dim tt As Decimal = t2

        Dim scrip_1 As New ReportParameter With {.Name = "p1"}
        ' CStr formats the date with the current culture's short date pattern, so p1 and p2 reach
        ' the report as text.
        scrip_1.Values.Add(CStr(d_1))
        Dim scrip_2 As New ReportParameter With {.Name = "p2"}
        scrip_2.Values.Add(CStr(d_2))

        Dim scrip_3 As New ReportParameter With {.Name = "ca9"}
        ' FormatNumber rounds to two decimals and adds the culture's group separators. For
        ' example, 1234.5 becomes "1,234.50" under an en-US culture, so the report receives
        ' display text rather than numbers.
        scrip_3.Values.Add(FormatNumber(ca9, 2).ToString)
        Dim scrip_4 As New ReportParameter With {.Name = "ca19"}
        scrip_4.Values.Add(FormatNumber(ca19, 2).ToString)
        Dim scrip_5 As New ReportParameter With {.Name = "ca0"}
        scrip_5.Values.Add(FormatNumber(ca0, 2).ToString)

        Dim scrip_6 As New ReportParameter With {.Name = "tva9"}
        scrip_6.Values.Add(FormatNumber(tva9, 2).ToString)
        Dim scrip_7 As New ReportParameter With {.Name = "tva19"}
        scrip_7.Values.Add(FormatNumber(tva19, 2).ToString)

        Dim scrip_14 As New ReportParameter With {.Name = "espece"}
        scrip_14.Values.Add(FormatNumber(espece, 2).ToString)
        Dim scrip_15 As New ReportParameter With {.Name = "mt_timbre"}
        scrip_15.Values.Add(FormatNumber(timbre, 2).ToString)

        Dim scrip_8 As New ReportParameter With {.Name = "ca_soumis"}
        scrip_8.Values.Add(FormatNumber(ca_soumis, 2).ToString)
        Dim scrip_9 As New ReportParameter With {.Name = "ca_non_soumis"}
        ' ca_non_soumis carries the same ca0 total already sent as the ca0 parameter.
        scrip_9.Values.Add(FormatNumber(ca0, 2).ToString)
        ' Adding espece back makes tot_ca equal ca9 + ca19, so ca0 is never part of it.
        Dim scrip_10 As Decimal = (ca_soumis + espece)
        Dim scrip_11 As New ReportParameter With {.Name = "tot_ca"}
        scrip_11.Values.Add(FormatNumber(scrip_10, 2).ToString)

        Dim scrip_12 As New ReportParameter With {.Name = "ref"}
        scrip_12.Values.Add(FormatNumber(ref, 2).ToString)
        Dim scrip_13 As New ReportParameter With {.Name = "t1"}
        scrip_13.Values.Add(FormatNumber(t1, 2).ToString)

        Dim scrip_15_1 As New ReportParameter With {.Name = "t2"}
        scrip_15_1.Values.Add(FormatNumber(t2, 2).ToString)
        Dim scrip_15_2 As New ReportParameter With {.Name = "ti"}
        scrip_15_2.Values.Add(FormatNumber(ti, 2).ToString)
        Dim scrip_15_3 As New ReportParameter With {.Name = "impo"}
        scrip_15_3.Values.Add(FormatNumber(impo, 2).ToString)
        Dim scrip_16 As New ReportParameter With {.Name = "tt"}
        scrip_16.Values.Add(FormatNumber(tt, 2).ToString)

        ' Each parameter name must be declared in G50_Report.rdlc, or SetParameters throws.
        ReportViewer1.LocalReport.SetParameters(scrip_1)
        ReportViewer1.LocalReport.SetParameters(scrip_2)

        ReportViewer1.LocalReport.SetParameters(scrip_3)
        ReportViewer1.LocalReport.SetParameters(scrip_4)
        ReportViewer1.LocalReport.SetParameters(scrip_5)
        ReportViewer1.LocalReport.SetParameters(scrip_6)
        ReportViewer1.LocalReport.SetParameters(scrip_7)
        ReportViewer1.LocalReport.SetParameters(scrip_14)
        ReportViewer1.LocalReport.SetParameters(scrip_15)

        ReportViewer1.LocalReport.SetParameters(scrip_8)
        ReportViewer1.LocalReport.SetParameters(scrip_9)
        ReportViewer1.LocalReport.SetParameters(scrip_11)
        ReportViewer1.LocalReport.SetParameters(scrip_12)
        ReportViewer1.LocalReport.SetParameters(scrip_13)
        ReportViewer1.LocalReport.SetParameters(scrip_15_1)
        ReportViewer1.LocalReport.SetParameters(scrip_15_2)
        ReportViewer1.LocalReport.SetParameters(scrip_15_3)
        ReportViewer1.LocalReport.SetParameters(scrip_16)
        ' The zoom is reset to 100% on every run, so a zoom the user chose is not kept.
        ReportViewer1.ZoomPercent = 100
        ' RefreshReport re-renders the local report with the newly set parameters and the refilled
        ' data.
        ReportViewer1.RefreshReport()
    End Sub
End Class
