Option Strict Off
Option Explicit On

Partial Public Class DataSet_tiers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class un_utilisateurRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v7' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v8' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v9' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v10' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v11' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v12' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.E1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.E1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.E2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.E2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.E3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.E3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.E4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.E4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.E5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.E5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.E6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.E6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T7' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.T8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T8' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.T8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.ST7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST7' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.ST7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.D7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D7' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.D7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
