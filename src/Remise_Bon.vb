''' <summary>Discount dialog of the Bon de Réception (its Remise button).</summary>
Public Class Remise_Bon
    ''' <summary>
    ''' The caller sets the amount the discount applies to and the discount already on the bon
    ''' before ShowDialog; the dialog returns OK with the new discount amount in TextBox2.
    ''' </summary>
    Public Property net_payer As Decimal
        Get
            Return CDec(TextBox1.Text)
        End Get
        Set(value As Decimal)
            TextBox1.Text = FormatNumber(value, 2, , , TriState.False)
            TextBox3.Text = ""
        End Set
    End Property

    Public Property anc_remise As Decimal
        Get
            Return CDec(TextBox2.Text)
        End Get
        Set(value As Decimal)
            TextBox2.Text = FormatNumber(value, 2, , , TriState.False)
        End Set
    End Property

    ''' <summary>
    ''' A rate typed in % gives the amount: 5 % of 1 000.00 is 50.00.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        If IsNumeric(TextBox3.Text) Then
            TextBox2.Text = FormatNumber(CDec(TextBox1.Text) * CDec(TextBox3.Text) / 100, 2, , , TriState.False)
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If Not IsNumeric(TextBox2.Text) Then
            MsgBox("Montant de la remise incorrect !")
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Annuler_Button_Click(sender As Object, e As EventArgs) Handles Annuler_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
