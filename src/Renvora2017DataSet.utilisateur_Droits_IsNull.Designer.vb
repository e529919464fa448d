Option Strict Off
Option Explicit On

Partial Public Class Renvora2017DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class utilisateurRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D3' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D4' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D5' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D6' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D8' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D9' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D10' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D11' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D12' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D13' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v13' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modifier_Bon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.modifier_BonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'modifier_Bon' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.modifier_BonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property supprimer_bon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.supprimer_bonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'supprimer_bon' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.supprimer_bonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.A7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.A7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property afficher_tous_bons() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.afficher_tous_bonsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'afficher_tous_bons' dans la table 'utilisateur' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.afficher_tous_bonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.bt13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt13' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.bt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v14' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.f7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.f7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST10' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST9' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST8' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST11' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T9' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST12' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.A8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A8' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.A8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST13' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B_transfert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.B_transfertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'B_transfert' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.B_transfertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B_avarie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.B_avarieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'B_avarie' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.B_avarieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Etat_timbre_Timbre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.Etat_timbre_TimbreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Etat_timbre_Timbre' dans la table 'utilisateur' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.Etat_timbre_TimbreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnom_userNull() As Boolean
            Return Me.IsNull(Me.tableutilisateur.nom_userColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnom_userNull()
            Me(Me.tableutilisateur.nom_userColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmpNull() As Boolean
            Return Me.IsNull(Me.tableutilisateur.mpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmpNull()
            Me(Me.tableutilisateur.mpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgerantNull() As Boolean
            Return Me.IsNull(Me.tableutilisateur.gerantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgerantNull()
            Me(Me.tableutilisateur.gerantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt1Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbt1Null()
            Me(Me.tableutilisateur.bt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt2Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbt2Null()
            Me(Me.tableutilisateur.bt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt3Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbt3Null()
            Me(Me.tableutilisateur.bt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt4Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbt4Null()
            Me(Me.tableutilisateur.bt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt5Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbt5Null()
            Me(Me.tableutilisateur.bt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt6Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbt6Null()
            Me(Me.tableutilisateur.bt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbt8Null() As Boolean
            Return Me.IsNull(Me.tableutilisateur.bt8Column)
        End Function
        
    End Class
    
End Class
