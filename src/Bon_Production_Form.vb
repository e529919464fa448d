' Designer-backed form holding a search box, typed grid columns and labels, whose constructor
' builds the controls and whose Dispose releases the designer component container before base
' disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Bon_Production_Form
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not from the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base disposal still runs if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rech_1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prix_achat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taux_tva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sous_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents Label10 As Label

    Private pdoc As String
    ''' <summary>
    ''' Set to False by its initializer before the constructor body runs; pdoc starts as Nothing.
    ''' </summary>
    Private ok_combo As Boolean = False

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
