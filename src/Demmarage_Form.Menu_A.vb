Partial Public Class Demmarage_Form

    ''' <summary>
    ''' Sets each entry of the main window from the right of the same name of the current user
    ''' (un_utilisateur filled with pidf_user).
    ''' </summary>
    Public Sub Droit_Acces()
        Dim nom As String
        Dim p As Reflection.PropertyInfo
        Me.Un_utilisateurTableAdapter.Connection = Me.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Me.pidf_user)
        If Me.DataSet_tiers.un_utilisateur.Rows.Count = 0 Then Exit Sub
        For Each c As DataColumn In Me.DataSet_tiers.un_utilisateur.Columns
            Select Case c.ColumnName.ToLower
                Case "bt13" : nom = "btn13"
                Case "b_transfert" : nom = "BT"
                Case "b_avarie" : nom = "BAv"
                Case "etat_timbre_timbre" : nom = "ETF"
                Case Else : nom = c.ColumnName
            End Select
            p = Me.GetType().GetProperty(nom, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            If p IsNot Nothing AndAlso GetType(ToolStripItem).IsAssignableFrom(p.PropertyType) AndAlso c.DataType Is GetType(Boolean) Then
                CType(p.GetValue(Me, Nothing), ToolStripItem).Enabled = Not IsDBNull(Me.DataSet_tiers.un_utilisateur.Rows(0)(c)) AndAlso Me.DataSet_tiers.un_utilisateur.Rows(0)(c)
            End If
        Next
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.date_temp.Text = Date.Now.ToString("HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Blinks the picture of each dashboard line that has rows to show.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Me.cmd_actives_Label.ForeColor = Color.Red Then op9.Visible = Not op9.Visible
        If Me.cmd_depasse_Label.ForeColor = Color.Red Then op2.Visible = Not op2.Visible
        If Me.prod_min.ForeColor = Color.Red Then op4.Visible = Not op4.Visible
        If Me.prod_max.ForeColor = Color.Red Then op6.Visible = Not op6.Visible
        If Me.bl_non_livrer.ForeColor = Color.Red Then op8.Visible = Not op8.Visible
    End Sub

End Class
