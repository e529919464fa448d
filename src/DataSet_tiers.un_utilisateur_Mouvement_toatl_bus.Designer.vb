Partial Public Class DataSet_tiers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class un_utilisateurDataTable
        Inherits Global.System.Data.TypedTableBase(Of un_utilisateurRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As un_utilisateurDataTable = CType(MyBase.Clone,un_utilisateurDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New un_utilisateurDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidf_user = MyBase.Columns("idf_user")
            Me.columnnom_user = MyBase.Columns("nom_user")
            Me.columnmp = MyBase.Columns("mp")
            Me.columngerant = MyBase.Columns("gerant")
            Me.columnbt1 = MyBase.Columns("bt1")
            Me.columnbt2 = MyBase.Columns("bt2")
            Me.columnbt3 = MyBase.Columns("bt3")
            Me.columnbt4 = MyBase.Columns("bt4")
            Me.columnbt5 = MyBase.Columns("bt5")
            Me.columnbt6 = MyBase.Columns("bt6")
            Me.columnbt7 = MyBase.Columns("bt7")
            Me.columnbt8 = MyBase.Columns("bt8")
            Me.columnbt9 = MyBase.Columns("bt9")
            Me.columnbt10 = MyBase.Columns("bt10")
            Me.columnbt11 = MyBase.Columns("bt11")
            Me.columnbt12 = MyBase.Columns("bt12")
            Me.columntab_bord = MyBase.Columns("tab_bord")
            Me.columnf1 = MyBase.Columns("f1")
            Me.columnf2 = MyBase.Columns("f2")
            Me.columnf3 = MyBase.Columns("f3")
            Me.columnf4 = MyBase.Columns("f4")
            Me.columnf5 = MyBase.Columns("f5")
            Me.columnf6 = MyBase.Columns("f6")
            Me.columnA1 = MyBase.Columns("A1")
            Me.columnA2 = MyBase.Columns("A2")
            Me.columnA3 = MyBase.Columns("A3")
            Me.columnA4 = MyBase.Columns("A4")
            Me.columnA5 = MyBase.Columns("A5")
            Me.columnA6 = MyBase.Columns("A6")
            Me.columnv1 = MyBase.Columns("v1")
            Me.columnv2 = MyBase.Columns("v2")
            Me.columnv3 = MyBase.Columns("v3")
            Me.columnv4 = MyBase.Columns("v4")
            Me.columnv5 = MyBase.Columns("v5")
            Me.columnv6 = MyBase.Columns("v6")
            Me.columnv7 = MyBase.Columns("v7")
            Me.columnv8 = MyBase.Columns("v8")
            Me.columnv9 = MyBase.Columns("v9")
            Me.columnv10 = MyBase.Columns("v10")
            Me.columnv11 = MyBase.Columns("v11")
            Me.columnv12 = MyBase.Columns("v12")
            Me.columnE1 = MyBase.Columns("E1")
            Me.columnE2 = MyBase.Columns("E2")
            Me.columnE3 = MyBase.Columns("E3")
            Me.columnE4 = MyBase.Columns("E4")
            Me.columnE5 = MyBase.Columns("E5")
            Me.columnE6 = MyBase.Columns("E6")
            Me.columnT1 = MyBase.Columns("T1")
            Me.columnT2 = MyBase.Columns("T2")
            Me.columnT3 = MyBase.Columns("T3")
            Me.columnT4 = MyBase.Columns("T4")
            Me.columnT5 = MyBase.Columns("T5")
            Me.columnT6 = MyBase.Columns("T6")
            Me.columnT7 = MyBase.Columns("T7")
            Me.columnT8 = MyBase.Columns("T8")
            Me.columnST1 = MyBase.Columns("ST1")
            Me.columnST2 = MyBase.Columns("ST2")
            Me.columnST3 = MyBase.Columns("ST3")
            Me.columnST4 = MyBase.Columns("ST4")
            Me.columnST5 = MyBase.Columns("ST5")
            Me.columnST6 = MyBase.Columns("ST6")
            Me.columnST7 = MyBase.Columns("ST7")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnD4 = MyBase.Columns("D4")
            Me.columnD5 = MyBase.Columns("D5")
            Me.columnD6 = MyBase.Columns("D6")
            Me.columnD7 = MyBase.Columns("D7")
            Me.columnD8 = MyBase.Columns("D8")
            Me.columnD9 = MyBase.Columns("D9")
            Me.columnD10 = MyBase.Columns("D10")
            Me.columnD11 = MyBase.Columns("D11")
            Me.columnD12 = MyBase.Columns("D12")
            Me.columnD13 = MyBase.Columns("D13")
            Me.columnv13 = MyBase.Columns("v13")
            Me.columnmodifier_Bon = MyBase.Columns("modifier_Bon")
            Me.columnsupprimer_bon = MyBase.Columns("supprimer_bon")
            Me.columnA7 = MyBase.Columns("A7")
            Me.columnafficher_tous_bons = MyBase.Columns("afficher_tous_bons")
            Me.columnbt13 = MyBase.Columns("bt13")
            Me.columnv14 = MyBase.Columns("v14")
            Me.columnf7 = MyBase.Columns("f7")
            Me.columnST8 = MyBase.Columns("ST8")
            Me.columnST9 = MyBase.Columns("ST9")
            Me.columnST10 = MyBase.Columns("ST10")
            Me.columnST11 = MyBase.Columns("ST11")
            Me.columnE7 = MyBase.Columns("E7")
            Me.columnT9 = MyBase.Columns("T9")
            Me.columnST12 = MyBase.Columns("ST12")
            Me.columnA8 = MyBase.Columns("A8")
            Me.columnST13 = MyBase.Columns("ST13")
            Me.columnB_transfert = MyBase.Columns("B_transfert")
            Me.columnB_avarie = MyBase.Columns("B_avarie")
            Me.columnEtat_timbre_Timbre = MyBase.Columns("Etat_timbre_Timbre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidf_user = New Global.System.Data.DataColumn("idf_user", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_user)
            Me.columnnom_user = New Global.System.Data.DataColumn("nom_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom_user)
            Me.columnmp = New Global.System.Data.DataColumn("mp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp)
            Me.columngerant = New Global.System.Data.DataColumn("gerant", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngerant)
            Me.columnbt1 = New Global.System.Data.DataColumn("bt1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt1)
            Me.columnbt2 = New Global.System.Data.DataColumn("bt2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt2)
            Me.columnbt3 = New Global.System.Data.DataColumn("bt3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt3)
            Me.columnbt4 = New Global.System.Data.DataColumn("bt4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt4)
            Me.columnbt5 = New Global.System.Data.DataColumn("bt5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt5)
            Me.columnbt6 = New Global.System.Data.DataColumn("bt6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt6)
            Me.columnbt7 = New Global.System.Data.DataColumn("bt7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt7)
            Me.columnbt8 = New Global.System.Data.DataColumn("bt8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt8)
            Me.columnbt9 = New Global.System.Data.DataColumn("bt9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt9)
            Me.columnbt10 = New Global.System.Data.DataColumn("bt10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt10)
            Me.columnbt11 = New Global.System.Data.DataColumn("bt11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt11)
            Me.columnbt12 = New Global.System.Data.DataColumn("bt12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt12)
            Me.columntab_bord = New Global.System.Data.DataColumn("tab_bord", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntab_bord)
            Me.columnf1 = New Global.System.Data.DataColumn("f1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf1)
            Me.columnf2 = New Global.System.Data.DataColumn("f2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf2)
            Me.columnf3 = New Global.System.Data.DataColumn("f3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf3)
            Me.columnf4 = New Global.System.Data.DataColumn("f4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf4)
            Me.columnf5 = New Global.System.Data.DataColumn("f5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf5)
            Me.columnf6 = New Global.System.Data.DataColumn("f6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf6)
            Me.columnA1 = New Global.System.Data.DataColumn("A1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1)
            Me.columnA2 = New Global.System.Data.DataColumn("A2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2)
            Me.columnA3 = New Global.System.Data.DataColumn("A3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3)
            Me.columnA4 = New Global.System.Data.DataColumn("A4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA4)
            Me.columnA5 = New Global.System.Data.DataColumn("A5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5)
            Me.columnA6 = New Global.System.Data.DataColumn("A6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6)
            Me.columnv1 = New Global.System.Data.DataColumn("v1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv1)
            Me.columnv2 = New Global.System.Data.DataColumn("v2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv2)
            Me.columnv3 = New Global.System.Data.DataColumn("v3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv3)
            Me.columnv4 = New Global.System.Data.DataColumn("v4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv4)
            Me.columnv5 = New Global.System.Data.DataColumn("v5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv5)
            Me.columnv6 = New Global.System.Data.DataColumn("v6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv6)
            Me.columnv7 = New Global.System.Data.DataColumn("v7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv7)
            Me.columnv8 = New Global.System.Data.DataColumn("v8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv8)
            Me.columnv9 = New Global.System.Data.DataColumn("v9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv9)
            Me.columnv10 = New Global.System.Data.DataColumn("v10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv10)
            Me.columnv11 = New Global.System.Data.DataColumn("v11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv11)
            Me.columnv12 = New Global.System.Data.DataColumn("v12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv12)
            Me.columnE1 = New Global.System.Data.DataColumn("E1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE1)
            Me.columnE2 = New Global.System.Data.DataColumn("E2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE2)
            Me.columnE3 = New Global.System.Data.DataColumn("E3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE3)
            Me.columnE4 = New Global.System.Data.DataColumn("E4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE4)
            Me.columnE5 = New Global.System.Data.DataColumn("E5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE5)
            Me.columnE6 = New Global.System.Data.DataColumn("E6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE6)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1)
            Me.columnT2 = New Global.System.Data.DataColumn("T2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2)
            Me.columnT3 = New Global.System.Data.DataColumn("T3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT3)
            Me.columnT4 = New Global.System.Data.DataColumn("T4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT4)
            Me.columnT5 = New Global.System.Data.DataColumn("T5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT5)
            Me.columnT6 = New Global.System.Data.DataColumn("T6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT6)
            Me.columnT7 = New Global.System.Data.DataColumn("T7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT7)
            Me.columnT8 = New Global.System.Data.DataColumn("T8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT8)
            Me.columnST1 = New Global.System.Data.DataColumn("ST1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST1)
            Me.columnST2 = New Global.System.Data.DataColumn("ST2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST2)
            Me.columnST3 = New Global.System.Data.DataColumn("ST3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST3)
            Me.columnST4 = New Global.System.Data.DataColumn("ST4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST4)
            Me.columnST5 = New Global.System.Data.DataColumn("ST5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST5)
            Me.columnST6 = New Global.System.Data.DataColumn("ST6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST6)
            Me.columnST7 = New Global.System.Data.DataColumn("ST7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST7)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnD4 = New Global.System.Data.DataColumn("D4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4)
            Me.columnD5 = New Global.System.Data.DataColumn("D5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD5)
            Me.columnD6 = New Global.System.Data.DataColumn("D6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD6)
            Me.columnD7 = New Global.System.Data.DataColumn("D7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD7)
            Me.columnD8 = New Global.System.Data.DataColumn("D8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD8)
            Me.columnD9 = New Global.System.Data.DataColumn("D9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD9)
            Me.columnD10 = New Global.System.Data.DataColumn("D10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD10)
            Me.columnD11 = New Global.System.Data.DataColumn("D11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD11)
            Me.columnD12 = New Global.System.Data.DataColumn("D12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD12)
            Me.columnD13 = New Global.System.Data.DataColumn("D13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD13)
            Me.columnv13 = New Global.System.Data.DataColumn("v13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv13)
            Me.columnmodifier_Bon = New Global.System.Data.DataColumn("modifier_Bon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodifier_Bon)
            Me.columnsupprimer_bon = New Global.System.Data.DataColumn("supprimer_bon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupprimer_bon)
            Me.columnA7 = New Global.System.Data.DataColumn("A7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA7)
            Me.columnafficher_tous_bons = New Global.System.Data.DataColumn("afficher_tous_bons", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnafficher_tous_bons)
            Me.columnbt13 = New Global.System.Data.DataColumn("bt13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt13)
            Me.columnv14 = New Global.System.Data.DataColumn("v14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv14)
            Me.columnf7 = New Global.System.Data.DataColumn("f7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf7)
            Me.columnST8 = New Global.System.Data.DataColumn("ST8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST8)
            Me.columnST9 = New Global.System.Data.DataColumn("ST9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST9)
            Me.columnST10 = New Global.System.Data.DataColumn("ST10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST10)
            Me.columnST11 = New Global.System.Data.DataColumn("ST11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST11)
            Me.columnE7 = New Global.System.Data.DataColumn("E7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE7)
            Me.columnT9 = New Global.System.Data.DataColumn("T9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT9)
            Me.columnST12 = New Global.System.Data.DataColumn("ST12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST12)
            Me.columnA8 = New Global.System.Data.DataColumn("A8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA8)
            Me.columnST13 = New Global.System.Data.DataColumn("ST13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST13)
            Me.columnB_transfert = New Global.System.Data.DataColumn("B_transfert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_transfert)
            Me.columnB_avarie = New Global.System.Data.DataColumn("B_avarie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_avarie)
            Me.columnEtat_timbre_Timbre = New Global.System.Data.DataColumn("Etat_timbre_Timbre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtat_timbre_Timbre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidf_user}, true))
            Me.columnidf_user.AutoIncrement = true
            Me.columnidf_user.AutoIncrementSeed = -1
            Me.columnidf_user.AutoIncrementStep = -1
            Me.columnidf_user.AllowDBNull = false
            Me.columnidf_user.Unique = true
            Me.columnnom_user.MaxLength = 25
            Me.columnmp.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newun_utilisateurRow() As un_utilisateurRow
            Return CType(Me.NewRow,un_utilisateurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New un_utilisateurRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(un_utilisateurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent un_utilisateurRowChanged(Me, New un_utilisateurRowChangeEvent(CType(e.Row,un_utilisateurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent un_utilisateurRowChanging(Me, New un_utilisateurRowChangeEvent(CType(e.Row,un_utilisateurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent un_utilisateurRowDeleted(Me, New un_utilisateurRowChangeEvent(CType(e.Row,un_utilisateurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent un_utilisateurRowDeleting(Me, New un_utilisateurRowChangeEvent(CType(e.Row,un_utilisateurRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeun_utilisateurRow(ByVal row As un_utilisateurRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_tiers = New DataSet_tiers()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "un_utilisateurDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Mouvement_toatl_busDataTable
        Inherits Global.System.Data.TypedTableBase(Of Mouvement_toatl_busRow)
        
        Private columnmvt_idf As Global.System.Data.DataColumn
        
        Private columnTot_achat As Global.System.Data.DataColumn
        
        Private columntot_vente As Global.System.Data.DataColumn
        
        Private columntotal_remise_achat As Global.System.Data.DataColumn
        
        Private columntotal_remise_vente As Global.System.Data.DataColumn
        
        Private columnnet_achat As Global.System.Data.DataColumn
        
        Private columnnet_vente As Global.System.Data.DataColumn
        
        Private columntotal_tva_vente As Global.System.Data.DataColumn
        
        Private columntotal_tva_achat As Global.System.Data.DataColumn
        
        Private columnmontant_remise As Global.System.Data.DataColumn
        
        Private columnmt_timbre As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mouvement_toatl_busRowChanging As Mouvement_toatl_busRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mouvement_toatl_busRowChanged As Mouvement_toatl_busRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mouvement_toatl_busRowDeleting As Mouvement_toatl_busRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mouvement_toatl_busRowDeleted As Mouvement_toatl_busRowChangeEventHandler
        
    End Class
    
End Class
