''' <summary>
''' Opens one of four client credit reports for the client currently selected in
''' Fiche_credir_client_Form. It loads the preferences table at startup, and Button1 combines C1,
''' the preference format_zero and the client's exoneration_tva to pick the report form. The chosen
''' form gets the client id through pclient and is shown modally. This form closes once that report
''' is dismissed.
''' </summary>
Public Class Masque_credit_client_Form
    Private Sub Masque_credit_client_Form_Load(sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The adapter needs the shared connection from Demmarage_Form before Fill, or it would use
        ' its own connection.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        ' Summary reports are the default, and unchecking C1 gives the detail reports.
        C1.Checked = True
    End Sub

    Private Sub Button1_Click(sender As Object, ByVal e As EventArgs) Handles Button1.Click
        If (C1.Checked) Then
            ' Reads the current preferences row loaded at Load; an empty table leaves no current
            ' row.
            If (PreferencesBindingSource.Current("format_zero") = True) Then
                ' The _2 report is used only when format_zero and exoneration_tva are both true;
                ' any other combination falls back to Etat_credit_client_Form.
                If (Fiche_credir_client_Form.ClientBindingSource.Current("exoneration_tva") = True) Then
                    With Etat_credit_client_2_Form
                        .pclient = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")
                        .ShowDialog()
                        ' ShowDialog blocks until the report closes, so Refresh and Close run only
                        ' afterwards.
                        .Refresh()
                        Me.Close()
                    End With
                Else
                    With Etat_credit_client_Form
                        .pclient = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")
                        .ShowDialog()
                        .Refresh()
                        Me.Close()
                    End With
                End If
            Else
                With Etat_credit_client_Form
                    .pclient = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")
                    .ShowDialog()
                    .Refresh()
                    Me.Close()
                End With
            End If
        Else
            ' Same choice as the summary branch, applied to the detail report forms.
            If (PreferencesBindingSource.Current("format_zero") = True) Then

                If (Fiche_credir_client_Form.ClientBindingSource.Current("exoneration_tva") = True) Then
                    With Etat_credit_client_Detail_2_Form
                        .pclient = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")
                        .ShowDialog()
                        .Refresh()
                        Me.Close()
                    End With
                Else
                    With Etat_credit_client_Detail_Form
                        .pclient = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")
                        .ShowDialog()
                        .Refresh()
                        Me.Close()
                    End With
                End If

            Else
                With Etat_credit_client_Detail_Form
                    .pclient = Fiche_credir_client_Form.ClientBindingSource.Current("idf_client")
                    .ShowDialog()
                    .Refresh()
                    Me.Close()
                End With

            End If

        End If

    End Sub

    Private Sub PreferencesBindingNavigatorSaveItem_Click(sender As Object, ByVal e As EventArgs)
        ' Validation and EndEdit push pending control edits into the dataset so UpdateAll writes
        ' them too.
        Me.ValidateChildren()
        Me.PreferencesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Renvora2017DataSet)
    End Sub

End Class
