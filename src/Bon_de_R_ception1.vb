Partial Public Class Bon_de_Réception1_Form
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    'Requise par le Concepteur Windows Form

    Dim ok_combo As Boolean = False
    Dim nouveau_bon As Boolean = False
    Dim compt As Integer = 0
    Dim leger As Boolean = False
    Dim bis As Boolean = False
    Dim youba As Boolean = False

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if releasing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose call, never from the finalizer
            ' path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
