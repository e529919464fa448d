Namespace DataSet_tiersTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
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
                    ByVal Original_idf_user As Integer,  _
                    ByVal Original_nom_user As String,  _
                    ByVal Original_mp As String,  _
                    ByVal Original_gerant As Boolean,  _
                    ByVal Original_bt1 As Boolean,  _
                    ByVal Original_bt2 As Boolean,  _
                    ByVal Original_bt3 As Boolean,  _
                    ByVal Original_bt4 As Boolean,  _
                    ByVal Original_bt5 As Boolean,  _
                    ByVal Original_bt6 As Boolean,  _
                    ByVal Original_bt7 As Boolean,  _
                    ByVal Original_bt8 As Boolean,  _
                    ByVal Original_bt9 As Boolean,  _
                    ByVal Original_bt10 As Boolean,  _
                    ByVal Original_bt11 As Boolean,  _
                    ByVal Original_bt12 As Boolean,  _
                    ByVal Original_tab_bord As Boolean,  _
                    ByVal Original_f1 As Boolean,  _
                    ByVal Original_f2 As Boolean,  _
                    ByVal Original_f3 As Boolean,  _
                    ByVal Original_f4 As Boolean,  _
                    ByVal Original_f5 As Boolean,  _
                    ByVal Original_f6 As Boolean,  _
                    ByVal Original_A1 As Boolean,  _
                    ByVal Original_A2 As Boolean,  _
                    ByVal Original_A3 As Boolean,  _
                    ByVal Original_A4 As Boolean,  _
                    ByVal Original_A5 As Boolean,  _
                    ByVal Original_A6 As Boolean,  _
                    ByVal Original_v1 As Boolean,  _
                    ByVal Original_v2 As Boolean,  _
                    ByVal Original_v3 As Boolean,  _
                    ByVal Original_v4 As Boolean,  _
                    ByVal Original_v5 As Boolean,  _
                    ByVal Original_v6 As Boolean,  _
                    ByVal Original_v7 As Boolean,  _
                    ByVal Original_v8 As Boolean,  _
                    ByVal Original_v9 As Boolean,  _
                    ByVal Original_v10 As Boolean,  _
                    ByVal Original_v11 As Boolean,  _
                    ByVal Original_v12 As Boolean,  _
                    ByVal Original_E1 As Boolean,  _
                    ByVal Original_E2 As Boolean,  _
                    ByVal Original_E3 As Boolean,  _
                    ByVal Original_E4 As Boolean,  _
                    ByVal Original_E5 As Boolean,  _
                    ByVal Original_E6 As Boolean,  _
                    ByVal Original_T1 As Boolean,  _
                    ByVal Original_T2 As Boolean,  _
                    ByVal Original_T3 As Boolean,  _
                    ByVal Original_T4 As Boolean,  _
                    ByVal Original_T5 As Boolean,  _
                    ByVal Original_T6 As Boolean,  _
                    ByVal Original_T7 As Boolean,  _
                    ByVal Original_T8 As Boolean,  _
                    ByVal Original_ST1 As Boolean,  _
                    ByVal Original_ST2 As Boolean,  _
                    ByVal Original_ST3 As Boolean,  _
                    ByVal Original_ST4 As Boolean,  _
                    ByVal Original_ST5 As Boolean,  _
                    ByVal Original_ST6 As Boolean,  _
                    ByVal Original_ST7 As Boolean,  _
                    ByVal Original_D1 As Boolean,  _
                    ByVal Original_D2 As Boolean,  _
                    ByVal Original_D3 As Boolean,  _
                    ByVal Original_D4 As Boolean,  _
                    ByVal Original_D5 As Boolean,  _
                    ByVal Original_D6 As Boolean,  _
                    ByVal Original_D7 As Boolean,  _
                    ByVal Original_D8 As Boolean,  _
                    ByVal Original_D9 As Boolean,  _
                    ByVal Original_D10 As Boolean,  _
                    ByVal Original_D11 As Boolean,  _
                    ByVal Original_D12 As Boolean,  _
                    ByVal Original_D13 As Boolean,  _
                    ByVal Original_v13 As Boolean,  _
                    ByVal Original_modifier_Bon As Boolean,  _
                    ByVal Original_supprimer_bon As Boolean,  _
                    ByVal Original_A7 As Boolean,  _
                    ByVal Original_afficher_tous_bons As Boolean,  _
                    ByVal Original_bt13 As Boolean,  _
                    ByVal Original_v14 As Boolean,  _
                    ByVal Original_f7 As Boolean,  _
                    ByVal Original_ST8 As Boolean,  _
                    ByVal Original_ST9 As Boolean,  _
                    ByVal Original_ST10 As Boolean,  _
                    ByVal Original_ST11 As Boolean,  _
                    ByVal Original_E7 As Boolean,  _
                    ByVal Original_T9 As Boolean,  _
                    ByVal Original_ST12 As Boolean,  _
                    ByVal Original_A8 As Boolean,  _
                    ByVal Original_ST13 As Boolean,  _
                    ByVal Original_B_transfert As Boolean,  _
                    ByVal Original_B_avarie As Boolean,  _
                    ByVal Original_Etat_timbre_Timbre As Boolean) As Integer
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
            If (Original_nom_user Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_nom_user,String)
            End If
            If (Original_mp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_mp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_gerant,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_bt1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_bt2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_bt3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_bt4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_bt5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_bt6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_bt7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_bt8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_bt9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_bt10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_bt11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_bt12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_tab_bord,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_f1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_f2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_f3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_f4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_f5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_f6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_A1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_A2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_A3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_A4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_A5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_A6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_v1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_v2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_v3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_v4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_v5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_v6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_v7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_v8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_v9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_v10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_v11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_v12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_E1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_E2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_E3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_E4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_E5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_E6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_T1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_T2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_T3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_T4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_T5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_T6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_T7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_T8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_ST1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_ST2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_ST3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_ST4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_ST5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_ST6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_ST7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_D1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_D2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_D3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_D4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_D5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_D6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_D7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_D8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_D9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_D10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_D11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_D12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_D13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_v13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_modifier_Bon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_supprimer_bon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_A7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_afficher_tous_bons,Boolean)
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_bt13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_v14,Boolean)
            Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_f7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_ST8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_ST9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_ST10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_ST11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_E7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_T9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_ST12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_A8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_ST13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_B_transfert,Boolean)
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_B_avarie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_Etat_timbre_Timbre,Boolean)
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
    
End Namespace
