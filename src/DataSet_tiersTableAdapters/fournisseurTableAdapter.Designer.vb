Namespace DataSet_tiersTableAdapters

    Public Class fournisseurTableAdapter

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
