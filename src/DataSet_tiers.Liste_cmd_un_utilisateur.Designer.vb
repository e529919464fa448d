Partial Public Class DataSet_tiers
    Inherits Global.System.Data.DataSet

    Partial Public Class Liste_cmdRow
        Inherits Global.System.Data.DataRow

        Private tableListe_cmd As Liste_cmdDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDate_modificationNull()
            Me(Me.tableListe_cmd.Date_modificationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_vehiculeNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.idf_vehiculeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_vehiculeNull()
            Me(Me.tableListe_cmd.idf_vehiculeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_livreurNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.idf_livreurColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_livreurNull()
            Me(Me.tableListe_cmd.idf_livreurColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObservationNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.ObservationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObservationNull()
            Me(Me.tableListe_cmd.ObservationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismontant_remiseNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.montant_remiseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmontant_remiseNull()
            Me(Me.tableListe_cmd.montant_remiseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotal_BonNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.Total_BonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotal_BonNull()
            Me(Me.tableListe_cmd.Total_BonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaliderNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.validerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaliderNull()
            Me(Me.tableListe_cmd.validerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsreglerNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.reglerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetreglerNull()
            Me(Me.tableListe_cmd.reglerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssupprimerNull() As Boolean
            Return Me.IsNull(Me.tableListe_cmd.supprimerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsupprimerNull()
            Me(Me.tableListe_cmd.supprimerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class un_utilisateurRow
        Inherits Global.System.Data.DataRow

        Private tableun_utilisateur As un_utilisateurDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableun_utilisateur = CType(Me.Table,un_utilisateurDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_user() As Integer
            Get
                Return CType(Me(Me.tableun_utilisateur.idf_userColumn),Integer)
            End Get
            Set
                Me(Me.tableun_utilisateur.idf_userColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nom_user() As String
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.nom_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nom_user' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.nom_userColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mp() As String
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.mpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mp' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.mpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gerant() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.gerantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'gerant' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.gerantColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt7' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt8' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt9' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt10' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt11' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bt12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.bt12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'bt12' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.bt12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tab_bord() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.tab_bordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tab_bord' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.tab_bordColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.f1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.f1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.f2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.f2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.f3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.f3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.f4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.f4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.f5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.f5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.f6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'f6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.f6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.A1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.A1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.A2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.A2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.A3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A3' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.A3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.A4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A4' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.A4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.A5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A5' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.A5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.A6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A6' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.A6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v1' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableun_utilisateur.v2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'v2' dans la table 'un_utilisateur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableun_utilisateur.v2Column) = value
            End Set
        End Property

    End Class

End Class
