Partial Public Class DataSet_Divers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MVT_INVDataTable
        Inherits Global.System.Data.TypedTableBase(Of MVT_INVRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_client
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_four
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_depoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_depo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_impColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_imp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_mpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_mp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_chequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_cheque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_Fact_AchatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Fact_Achat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_Fact_AchatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Fact_Achat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_Bon_cmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bon_cmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_Bon_cmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Bon_cmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_liv_cmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_liv_cmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_user
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_modificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_modification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_vehiculeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_vehicule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idf_livreurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_livreur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property montant_remiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant_remise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_BonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_HTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_HT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property montant_timbreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant_timbre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property validerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalider
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reglerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property supprimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupprimer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property livrerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlivrer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MVT_INVRow
            Get
                Return CType(Me.Rows(index),MVT_INVRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MVT_INVRowChanging As MVT_INVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MVT_INVRowChanged As MVT_INVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MVT_INVRowDeleting As MVT_INVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MVT_INVRowDeleted As MVT_INVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMVT_INVRow(ByVal row As MVT_INVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMVT_INVRow( _
                    ByVal num_Bon As String,  _
                    ByVal date_bon As Date,  _
                    ByVal code_doc As String,  _
                    ByVal ex As String,  _
                    ByVal idf_client As Integer,  _
                    ByVal idf_four As Integer,  _
                    ByVal idf_depo As Integer,  _
                    ByVal idf_imp As Integer,  _
                    ByVal idf_mp As Integer,  _
                    ByVal N_cheque As String,  _
                    ByVal Num_Fact_Achat As String,  _
                    ByVal Date_Fact_Achat As Date,  _
                    ByVal Num_Bon_cmd As String,  _
                    ByVal Date_Bon_cmd As Date,  _
                    ByVal date_liv_cmd As Date,  _
                    ByVal idf_user As Integer,  _
                    ByVal Date_modification As Date,  _
                    ByVal idf_vehicule As Integer,  _
                    ByVal idf_livreur As Integer,  _
                    ByVal Observation As String,  _
                    ByVal montant_remise As Decimal,  _
                    ByVal Total_Bon As Decimal,  _
                    ByVal Total_HT As Decimal,  _
                    ByVal Total_TVA As Decimal,  _
                    ByVal montant_timbre As Decimal,  _
                    ByVal valider As Boolean,  _
                    ByVal regler As Boolean,  _
                    ByVal supprimer As Boolean,  _
                    ByVal livrer As Boolean) As MVT_INVRow
            Dim rowMVT_INVRow As MVT_INVRow = CType(Me.NewRow,MVT_INVRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, num_Bon, date_bon, code_doc, ex, idf_client, idf_four, idf_depo, idf_imp, idf_mp, N_cheque, Num_Fact_Achat, Date_Fact_Achat, Num_Bon_cmd, Date_Bon_cmd, date_liv_cmd, idf_user, Date_modification, idf_vehicule, idf_livreur, Observation, montant_remise, Total_Bon, Total_HT, Total_TVA, montant_timbre, valider, regler, supprimer, livrer}
            rowMVT_INVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMVT_INVRow)
            Return rowMVT_INVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBymvt_idf(ByVal mvt_idf As Integer) As MVT_INVRow
            Return CType(Me.Rows.Find(New Object() {mvt_idf}),MVT_INVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MVT_INVDataTable = CType(MyBase.Clone,MVT_INVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MVT_INVDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmvt_idf = MyBase.Columns("mvt_idf")
            Me.columnnum_Bon = MyBase.Columns("num_Bon")
            Me.columndate_bon = MyBase.Columns("date_bon")
            Me.columncode_doc = MyBase.Columns("code_doc")
            Me.columnex = MyBase.Columns("ex")
            Me.columnidf_client = MyBase.Columns("idf_client")
            Me.columnidf_four = MyBase.Columns("idf_four")
            Me.columnidf_depo = MyBase.Columns("idf_depo")
            Me.columnidf_imp = MyBase.Columns("idf_imp")
            Me.columnidf_mp = MyBase.Columns("idf_mp")
            Me.columnN_cheque = MyBase.Columns("N_cheque")
            Me.columnNum_Fact_Achat = MyBase.Columns("Num_Fact_Achat")
            Me.columnDate_Fact_Achat = MyBase.Columns("Date_Fact_Achat")
            Me.columnNum_Bon_cmd = MyBase.Columns("Num_Bon_cmd")
            Me.columnDate_Bon_cmd = MyBase.Columns("Date_Bon_cmd")
            Me.columndate_liv_cmd = MyBase.Columns("date_liv_cmd")
            Me.columnidf_user = MyBase.Columns("idf_user")
            Me.columnDate_modification = MyBase.Columns("Date_modification")
            Me.columnidf_vehicule = MyBase.Columns("idf_vehicule")
            Me.columnidf_livreur = MyBase.Columns("idf_livreur")
            Me.columnObservation = MyBase.Columns("Observation")
            Me.columnmontant_remise = MyBase.Columns("montant_remise")
            Me.columnTotal_Bon = MyBase.Columns("Total_Bon")
            Me.columnTotal_HT = MyBase.Columns("Total_HT")
            Me.columnTotal_TVA = MyBase.Columns("Total_TVA")
            Me.columnmontant_timbre = MyBase.Columns("montant_timbre")
            Me.columnvalider = MyBase.Columns("valider")
            Me.columnregler = MyBase.Columns("regler")
            Me.columnsupprimer = MyBase.Columns("supprimer")
            Me.columnlivrer = MyBase.Columns("livrer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmvt_idf = New Global.System.Data.DataColumn("mvt_idf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmvt_idf)
            Me.columnnum_Bon = New Global.System.Data.DataColumn("num_Bon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_Bon)
            Me.columndate_bon = New Global.System.Data.DataColumn("date_bon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_bon)
            Me.columncode_doc = New Global.System.Data.DataColumn("code_doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode_doc)
            Me.columnex = New Global.System.Data.DataColumn("ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex)
            Me.columnidf_client = New Global.System.Data.DataColumn("idf_client", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_client)
            Me.columnidf_four = New Global.System.Data.DataColumn("idf_four", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_four)
            Me.columnidf_depo = New Global.System.Data.DataColumn("idf_depo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_depo)
            Me.columnidf_imp = New Global.System.Data.DataColumn("idf_imp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_imp)
            Me.columnidf_mp = New Global.System.Data.DataColumn("idf_mp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_mp)
            Me.columnN_cheque = New Global.System.Data.DataColumn("N_cheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_cheque)
            Me.columnNum_Fact_Achat = New Global.System.Data.DataColumn("Num_Fact_Achat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Fact_Achat)
            Me.columnDate_Fact_Achat = New Global.System.Data.DataColumn("Date_Fact_Achat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Fact_Achat)
            Me.columnNum_Bon_cmd = New Global.System.Data.DataColumn("Num_Bon_cmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bon_cmd)
            Me.columnDate_Bon_cmd = New Global.System.Data.DataColumn("Date_Bon_cmd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Bon_cmd)
            Me.columndate_liv_cmd = New Global.System.Data.DataColumn("date_liv_cmd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_liv_cmd)
            Me.columnidf_user = New Global.System.Data.DataColumn("idf_user", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_user)
            Me.columnDate_modification = New Global.System.Data.DataColumn("Date_modification", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_modification)
            Me.columnidf_vehicule = New Global.System.Data.DataColumn("idf_vehicule", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_vehicule)
            Me.columnidf_livreur = New Global.System.Data.DataColumn("idf_livreur", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf_livreur)
            Me.columnObservation = New Global.System.Data.DataColumn("Observation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservation)
            Me.columnmontant_remise = New Global.System.Data.DataColumn("montant_remise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmontant_remise)
            Me.columnTotal_Bon = New Global.System.Data.DataColumn("Total_Bon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bon)
            Me.columnTotal_HT = New Global.System.Data.DataColumn("Total_HT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_HT)
            Me.columnTotal_TVA = New Global.System.Data.DataColumn("Total_TVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_TVA)
            Me.columnmontant_timbre = New Global.System.Data.DataColumn("montant_timbre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmontant_timbre)
            Me.columnvalider = New Global.System.Data.DataColumn("valider", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalider)
            Me.columnregler = New Global.System.Data.DataColumn("regler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregler)
            Me.columnsupprimer = New Global.System.Data.DataColumn("supprimer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupprimer)
            Me.columnlivrer = New Global.System.Data.DataColumn("livrer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivrer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmvt_idf}, true))
            Me.columnmvt_idf.AutoIncrement = true
            Me.columnmvt_idf.AutoIncrementSeed = -1
            Me.columnmvt_idf.AutoIncrementStep = -1
            Me.columnmvt_idf.AllowDBNull = false
            Me.columnmvt_idf.Unique = true
            Me.columnnum_Bon.MaxLength = 20
            Me.columncode_doc.MaxLength = 2
            Me.columnex.MaxLength = 2
            Me.columnN_cheque.MaxLength = 100
            Me.columnNum_Fact_Achat.MaxLength = 20
            Me.columnNum_Bon_cmd.MaxLength = 20
            Me.columnObservation.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMVT_INVRow() As MVT_INVRow
            Return CType(Me.NewRow,MVT_INVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MVT_INVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MVT_INVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MVT_INVRowChangedEvent) Is Nothing) Then
                RaiseEvent MVT_INVRowChanged(Me, New MVT_INVRowChangeEvent(CType(e.Row,MVT_INVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MVT_INVRowChangingEvent) Is Nothing) Then
                RaiseEvent MVT_INVRowChanging(Me, New MVT_INVRowChangeEvent(CType(e.Row,MVT_INVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MVT_INVRowDeletedEvent) Is Nothing) Then
                RaiseEvent MVT_INVRowDeleted(Me, New MVT_INVRowChangeEvent(CType(e.Row,MVT_INVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MVT_INVRowDeletingEvent) Is Nothing) Then
                RaiseEvent MVT_INVRowDeleting(Me, New MVT_INVRowChangeEvent(CType(e.Row,MVT_INVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMVT_INVRow(ByVal row As MVT_INVRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Divers = New DataSet_Divers()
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
            attribute2.FixedValue = "MVT_INVDataTable"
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
    
End Class
