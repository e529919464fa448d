Partial Public Class Renvora2017DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class utilisateurRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.A3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A3' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.A4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A4' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.A5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A5' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.A5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.A6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A6' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.A6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v1' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v2' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v3' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v4' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v5' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v6' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v8' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v9' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v10' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v11' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.v12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v12' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.v12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E1' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E2' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E3' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E4' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E5' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.E6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'E6' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.E6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T1' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T2' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T3' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T4' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T5' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T6' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.T8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T8' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.T8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST1' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST2' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST3' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST4' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST5' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST6' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.ST7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ST7' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.ST7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D1' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableutilisateur.D2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D2' dans la table 'utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableutilisateur.D2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
