Namespace DataSet_tiersTableAdapters
    
    Partial Public Class un_utilisateurTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal nom_user As String, ByVal mp As String, ByVal gerant As Boolean, ByVal bt1 As Boolean, ByVal bt2 As Boolean, ByVal bt3 As Boolean, ByVal bt4 As Boolean, ByVal bt5 As Boolean, ByVal bt6 As Boolean, ByVal bt7 As Boolean, ByVal bt8 As Boolean, ByVal bt9 As Boolean, ByVal bt10 As Boolean, ByVal bt11 As Boolean, ByVal bt12 As Boolean, ByVal tab_bord As Boolean, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, ByVal A1 As Boolean, ByVal A2 As Boolean, ByVal A3 As Boolean, ByVal A4 As Boolean, ByVal A5 As Boolean, ByVal A6 As Boolean, ByVal v1 As Boolean, ByVal v2 As Boolean, ByVal v3 As Boolean, ByVal v4 As Boolean, ByVal v5 As Boolean, ByVal v6 As Boolean, ByVal v7 As Boolean, ByVal v8 As Boolean, ByVal v9 As Boolean, ByVal v10 As Boolean, ByVal v11 As Boolean, ByVal v12 As Boolean, ByVal E1 As Boolean, ByVal E2 As Boolean, ByVal E3 As Boolean, ByVal E4 As Boolean, ByVal E5 As Boolean, ByVal E6 As Boolean, ByVal T1 As Boolean, ByVal T2 As Boolean, ByVal T3 As Boolean, ByVal T4 As Boolean, ByVal T5 As Boolean, ByVal T6 As Boolean, ByVal T7 As Boolean, ByVal T8 As Boolean, ByVal ST1 As Boolean, ByVal ST2 As Boolean, ByVal ST3 As Boolean, ByVal ST4 As Boolean, ByVal ST5 As Boolean, ByVal ST6 As Boolean, ByVal ST7 As Boolean, ByVal D1 As Boolean, ByVal D2 As Boolean, ByVal D3 As Boolean, ByVal D4 As Boolean, ByVal D5 As Boolean, ByVal D6 As Boolean, ByVal D7 As Boolean, ByVal D8 As Boolean, ByVal D9 As Boolean, ByVal D10 As Boolean, ByVal D11 As Boolean, ByVal D12 As Boolean, ByVal D13 As Boolean, ByVal v13 As Boolean, ByVal modifier_Bon As Boolean, ByVal supprimer_bon As Boolean, ByVal A7 As Boolean, ByVal afficher_tous_bons As Boolean, ByVal bt13 As Boolean, ByVal v14 As Boolean, ByVal f7 As Boolean, ByVal ST8 As Boolean, ByVal ST9 As Boolean, ByVal ST10 As Boolean, ByVal ST11 As Boolean, ByVal E7 As Boolean, ByVal T9 As Boolean, ByVal ST12 As Boolean, ByVal A8 As Boolean, ByVal ST13 As Boolean, ByVal B_transfert As Boolean, ByVal B_avarie As Boolean, ByVal Etat_timbre_Timbre As Boolean) As Integer
            If (nom_user Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(nom_user,String)
            End If
            If (mp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(mp,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(gerant,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(bt1,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(bt2,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(bt3,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(bt4,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(bt5,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(bt6,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(bt7,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(bt8,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(bt9,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(bt10,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(bt11,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(bt12,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(tab_bord,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(f1,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(f2,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(f3,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(f4,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(f5,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(f6,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(A1,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(A2,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(A3,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(A4,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(A5,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(A6,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(v1,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(v2,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(v3,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(v4,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(v5,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(v6,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(v7,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(v8,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(v9,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(v10,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(v11,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(v12,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(E1,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(E2,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(E3,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(E4,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(E5,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(E6,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(T1,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(T2,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(T3,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(T4,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(T5,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(T6,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(T7,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(T8,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(ST1,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(ST2,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(ST3,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(ST4,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(ST5,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(ST6,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(ST7,Boolean)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(D1,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(D2,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(D3,Boolean)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(D4,Boolean)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(D5,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(D6,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(D7,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(D8,Boolean)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(D9,Boolean)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(D10,Boolean)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(D11,Boolean)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(D12,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(D13,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(v13,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(modifier_Bon,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(supprimer_bon,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(A7,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(afficher_tous_bons,Boolean)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(bt13,Boolean)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(v14,Boolean)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(f7,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(ST8,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(ST9,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(ST10,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(ST11,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(E7,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(T9,Boolean)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(ST12,Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(A8,Boolean)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(ST13,Boolean)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(B_transfert,Boolean)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(B_avarie,Boolean)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Etat_timbre_Timbre,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
