Option Strict Off
Option Explicit On

Namespace DataSet_tiersTableAdapters
    
    Partial Public Class un_utilisateurTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal nom_user As String,  _
                    ByVal mp As String,  _
                    ByVal gerant As Boolean,  _
                    ByVal bt1 As Boolean,  _
                    ByVal bt2 As Boolean,  _
                    ByVal bt3 As Boolean,  _
                    ByVal bt4 As Boolean,  _
                    ByVal bt5 As Boolean,  _
                    ByVal bt6 As Boolean,  _
                    ByVal bt7 As Boolean,  _
                    ByVal bt8 As Boolean,  _
                    ByVal bt9 As Boolean,  _
                    ByVal bt10 As Boolean,  _
                    ByVal bt11 As Boolean,  _
                    ByVal bt12 As Boolean,  _
                    ByVal tab_bord As Boolean,  _
                    ByVal f1 As Boolean,  _
                    ByVal f2 As Boolean,  _
                    ByVal f3 As Boolean,  _
                    ByVal f4 As Boolean,  _
                    ByVal f5 As Boolean,  _
                    ByVal f6 As Boolean,  _
                    ByVal A1 As Boolean,  _
                    ByVal A2 As Boolean,  _
                    ByVal A3 As Boolean,  _
                    ByVal A4 As Boolean,  _
                    ByVal A5 As Boolean,  _
                    ByVal A6 As Boolean,  _
                    ByVal v1 As Boolean,  _
                    ByVal v2 As Boolean,  _
                    ByVal v3 As Boolean,  _
                    ByVal v4 As Boolean,  _
                    ByVal v5 As Boolean,  _
                    ByVal v6 As Boolean,  _
                    ByVal v7 As Boolean,  _
                    ByVal v8 As Boolean,  _
                    ByVal v9 As Boolean,  _
                    ByVal v10 As Boolean,  _
                    ByVal v11 As Boolean,  _
                    ByVal v12 As Boolean,  _
                    ByVal E1 As Boolean,  _
                    ByVal E2 As Boolean,  _
                    ByVal E3 As Boolean,  _
                    ByVal E4 As Boolean,  _
                    ByVal E5 As Boolean,  _
                    ByVal E6 As Boolean,  _
                    ByVal T1 As Boolean,  _
                    ByVal T2 As Boolean,  _
                    ByVal T3 As Boolean,  _
                    ByVal T4 As Boolean,  _
                    ByVal T5 As Boolean,  _
                    ByVal T6 As Boolean,  _
                    ByVal T7 As Boolean,  _
                    ByVal T8 As Boolean,  _
                    ByVal ST1 As Boolean,  _
                    ByVal ST2 As Boolean,  _
                    ByVal ST3 As Boolean,  _
                    ByVal ST4 As Boolean,  _
                    ByVal ST5 As Boolean,  _
                    ByVal ST6 As Boolean,  _
                    ByVal ST7 As Boolean,  _
                    ByVal D1 As Boolean,  _
                    ByVal D2 As Boolean,  _
                    ByVal D3 As Boolean,  _
                    ByVal D4 As Boolean,  _
                    ByVal D5 As Boolean,  _
                    ByVal D6 As Boolean,  _
                    ByVal D7 As Boolean,  _
                    ByVal D8 As Boolean,  _
                    ByVal D9 As Boolean,  _
                    ByVal D10 As Boolean,  _
                    ByVal D11 As Boolean,  _
                    ByVal D12 As Boolean,  _
                    ByVal D13 As Boolean,  _
                    ByVal v13 As Boolean,  _
                    ByVal modifier_Bon As Boolean,  _
                    ByVal supprimer_bon As Boolean,  _
                    ByVal A7 As Boolean,  _
                    ByVal afficher_tous_bons As Boolean,  _
                    ByVal bt13 As Boolean,  _
                    ByVal v14 As Boolean,  _
                    ByVal f7 As Boolean,  _
                    ByVal ST8 As Boolean,  _
                    ByVal ST9 As Boolean,  _
                    ByVal ST10 As Boolean,  _
                    ByVal ST11 As Boolean,  _
                    ByVal E7 As Boolean,  _
                    ByVal T9 As Boolean,  _
                    ByVal ST12 As Boolean,  _
                    ByVal A8 As Boolean,  _
                    ByVal ST13 As Boolean,  _
                    ByVal B_transfert As Boolean,  _
                    ByVal B_avarie As Boolean,  _
                    ByVal Etat_timbre_Timbre As Boolean,  _
                    ByVal Original_idf_user As Integer) As Integer
            If (nom_user Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(nom_user,String)
            End If
            If (mp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(mp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(gerant,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(bt1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(bt2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(bt3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(bt4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(bt5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(bt6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(bt7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(bt8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(bt9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(bt10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(bt11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(bt12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(tab_bord,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(f1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(f2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(f3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(f4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(f5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(f6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(A1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(A2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(A3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(A4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(A5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(A6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(v1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(v2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(v3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(v4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(v5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(v6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(v7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(v8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(v9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(v10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(v11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(v12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(E1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(E2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(E3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(E4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(E5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(E6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(T1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(T2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(T3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(T4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(T5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(T6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(T7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(T8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ST1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ST2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ST3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ST4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ST5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ST6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ST7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(D1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(D2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(D3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(D4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(D5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(D6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(D7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(D8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(D9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(D10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(D11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(D12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(D13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(v13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(modifier_Bon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(supprimer_bon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(A7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(afficher_tous_bons,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(bt13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(v14,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(f7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ST8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(ST9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(ST10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(ST11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(E7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(T9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(ST12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(A8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(ST13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(B_transfert,Boolean)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(B_avarie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Etat_timbre_Timbre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_idf_user,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _Liste_fournisseursTableAdapter As Liste_fournisseursTableAdapter
        
        Private _MouvementsTableAdapter As MouvementsTableAdapter
        
        Private _Un_clientTableAdapter As Un_clientTableAdapter
        
        Private _un_fournisseurTableAdapter As un_fournisseurTableAdapter
        
        Private _UN_produitTableAdapter As UN_produitTableAdapter
        
        Private _un_utilisateurTableAdapter As un_utilisateurTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Liste_fournisseursTableAdapter() As Liste_fournisseursTableAdapter
            Get
                Return Me._Liste_fournisseursTableAdapter
            End Get
            Set
                Me._Liste_fournisseursTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MouvementsTableAdapter() As MouvementsTableAdapter
            Get
                Return Me._MouvementsTableAdapter
            End Get
            Set
                Me._MouvementsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Un_clientTableAdapter() As Un_clientTableAdapter
            Get
                Return Me._Un_clientTableAdapter
            End Get
            Set
                Me._Un_clientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property un_fournisseurTableAdapter() As un_fournisseurTableAdapter
            Get
                Return Me._un_fournisseurTableAdapter
            End Get
            Set
                Me._un_fournisseurTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UN_produitTableAdapter() As UN_produitTableAdapter
            Get
                Return Me._UN_produitTableAdapter
            End Get
            Set
                Me._UN_produitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property un_utilisateurTableAdapter() As un_utilisateurTableAdapter
            Get
                Return Me._un_utilisateurTableAdapter
            End Get
            Set
                Me._un_utilisateurTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._Liste_fournisseursTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Liste_fournisseursTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Liste_fournisseursTableAdapter.Connection
                End If
                If ((Not (Me._MouvementsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._MouvementsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._MouvementsTableAdapter.Connection
                End If
                If ((Not (Me._Un_clientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Un_clientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Un_clientTableAdapter.Connection
                End If
                If ((Not (Me._un_fournisseurTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._un_fournisseurTableAdapter.Connection) Is Nothing)) Then
                    Return Me._un_fournisseurTableAdapter.Connection
                End If
                If ((Not (Me._UN_produitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._UN_produitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._UN_produitTableAdapter.Connection
                End If
                If ((Not (Me._un_utilisateurTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._un_utilisateurTableAdapter.Connection) Is Nothing)) Then
                    Return Me._un_utilisateurTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._Liste_fournisseursTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Un_clientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._un_fournisseurTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._UN_produitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._un_utilisateurTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As DataSet_tiers, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._Liste_fournisseursTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Liste_fournisseurs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Liste_fournisseursTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mouvements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._MouvementsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Un_clientTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Un_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Un_clientTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._un_fournisseurTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.un_fournisseur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._un_fournisseurTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._UN_produitTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.UN_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._UN_produitTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._un_utilisateurTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.un_utilisateur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._un_utilisateurTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DataSet_tiers, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._Liste_fournisseursTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Liste_fournisseurs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Liste_fournisseursTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mouvements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._MouvementsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Un_clientTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Un_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Un_clientTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._un_fournisseurTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.un_fournisseur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._un_fournisseurTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._UN_produitTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.UN_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._UN_produitTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._un_utilisateurTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.un_utilisateur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._un_utilisateurTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As DataSet_tiers, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._un_utilisateurTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.un_utilisateur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._un_utilisateurTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._UN_produitTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.UN_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._UN_produitTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._un_fournisseurTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.un_fournisseur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._un_fournisseurTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Un_clientTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Un_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Un_clientTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mouvements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._MouvementsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Liste_fournisseursTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Liste_fournisseurs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Liste_fournisseursTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DataSet_tiers) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._Liste_fournisseursTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Liste_fournisseursTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._MouvementsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._MouvementsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Un_clientTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Un_clientTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._un_fournisseurTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._un_fournisseurTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._UN_produitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._UN_produitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._un_utilisateurTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._un_utilisateurTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager ne contient aucune information de connexion. Affectez à chaque propriété TableAdapter de TableAdapterManager une instance de TableAdapter valide.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("La transaction ne peut pas démarrer. La connexion de données actuelle ne prend pas en charge les transactions ou l'état actuel ne permet pas le démarrage de la transaction.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._Liste_fournisseursTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Liste_fournisseursTableAdapter, Me._Liste_fournisseursTableAdapter.Connection)
                    Me._Liste_fournisseursTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Liste_fournisseursTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Liste_fournisseursTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Liste_fournisseursTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Liste_fournisseursTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._MouvementsTableAdapter, Me._MouvementsTableAdapter.Connection)
                    Me._MouvementsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._MouvementsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._MouvementsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._MouvementsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._MouvementsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Un_clientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Un_clientTableAdapter, Me._Un_clientTableAdapter.Connection)
                    Me._Un_clientTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Un_clientTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Un_clientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Un_clientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Un_clientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._un_fournisseurTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._un_fournisseurTableAdapter, Me._un_fournisseurTableAdapter.Connection)
                    Me._un_fournisseurTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._un_fournisseurTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._un_fournisseurTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._un_fournisseurTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._un_fournisseurTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._UN_produitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._UN_produitTableAdapter, Me._UN_produitTableAdapter.Connection)
                    Me._UN_produitTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._UN_produitTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._UN_produitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._UN_produitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._UN_produitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._un_utilisateurTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._un_utilisateurTableAdapter, Me._un_utilisateurTableAdapter.Connection)
                    Me._un_utilisateurTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._un_utilisateurTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._un_utilisateurTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._un_utilisateurTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._un_utilisateurTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._Liste_fournisseursTableAdapter) Is Nothing) Then
                    Me._Liste_fournisseursTableAdapter.Connection = CType(revertConnections(Me._Liste_fournisseursTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Liste_fournisseursTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                    Me._MouvementsTableAdapter.Connection = CType(revertConnections(Me._MouvementsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._MouvementsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Un_clientTableAdapter) Is Nothing) Then
                    Me._Un_clientTableAdapter.Connection = CType(revertConnections(Me._Un_clientTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Un_clientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._un_fournisseurTableAdapter) Is Nothing) Then
                    Me._un_fournisseurTableAdapter.Connection = CType(revertConnections(Me._un_fournisseurTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._un_fournisseurTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._UN_produitTableAdapter) Is Nothing) Then
                    Me._UN_produitTableAdapter.Connection = CType(revertConnections(Me._UN_produitTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._UN_produitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._un_utilisateurTableAdapter) Is Nothing) Then
                    Me._un_utilisateurTableAdapter.Connection = CType(revertConnections(Me._un_utilisateurTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._un_utilisateurTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
