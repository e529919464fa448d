Partial Public Class Bon_de_Caisse_Form
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' With no rows there is no current record to read mvt_idf from, so the button does
        ' nothing.
        If MouvementsBindingSource.Count = 0 Then
            Exit Sub
        Else
            With BC_A5_Form
                ' The selected movement's mvt_idf is assigned before Show is called.
                .pmov = MouvementsBindingSource.Current("mvt_idf")
                .Show()
            End With
        End If
    End Sub

End Class
