Option Strict Off
Option Explicit On

Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Commesse_BeltarenDataTable
        Inherits Global.System.Data.TypedTableBase(Of Commesse_BeltarenRow)
        
        Private columnID_Commessa As Global.System.Data.DataColumn
        
        Private columnSigla_Commessa_Beltaren As Global.System.Data.DataColumn
        
        Private columnSigla_Commessa_Cliente As Global.System.Data.DataColumn
        
        Private columnID_CLiente As Global.System.Data.DataColumn
        
        Private columnData_Acquisizione As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnCapo_Commessa As Global.System.Data.DataColumn
        
        Private columnCapo_Comm_Aggiunto As Global.System.Data.DataColumn
        
        Private columnCapo_Squadra As Global.System.Data.DataColumn
        
        Private columnCapo_Squadra_Aggiunto As Global.System.Data.DataColumn
        
        Private columnOre_Preventivate As Global.System.Data.DataColumn
        
        Private columnimporto_Base_Ordine_Cliente As Global.System.Data.DataColumn
        
        Private columnnum_Ordine As Global.System.Data.DataColumn
        
        Private columninizio_lavori As Global.System.Data.DataColumn
        
        Private columnfine_lavori As Global.System.Data.DataColumn
        
        Private columnStrut_Creata As Global.System.Data.DataColumn
        
        Private columnAperta As Global.System.Data.DataColumn
        
        Private columnSede As Global.System.Data.DataColumn
        
        Private columnRiferimento1 As Global.System.Data.DataColumn
        
        Private columnQualifica1 As Global.System.Data.DataColumn
        
        Private columnRiferimento2 As Global.System.Data.DataColumn
        
        Private columnQualifica2 As Global.System.Data.DataColumn
        
        Private columnRiferimento3 As Global.System.Data.DataColumn
        
        Private columnQualifica3 As Global.System.Data.DataColumn
        
        Private columnRiferimento4 As Global.System.Data.DataColumn
        
        Private columnQualifica4 As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnCartella_Anno As Global.System.Data.DataColumn
        
        Private columnPosizionamento As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnPriorità As Global.System.Data.DataColumn
        
        Private columnUbicazMag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Commesse_Beltaren"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_CommessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Commessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sigla_Commessa_BeltarenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigla_Commessa_Beltaren
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sigla_Commessa_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigla_Commessa_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_CLienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CLiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Data_AcquisizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Acquisizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Capo_CommessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapo_Commessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Capo_Comm_AggiuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapo_Comm_Aggiunto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Capo_SquadraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapo_Squadra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Capo_Squadra_AggiuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapo_Squadra_Aggiunto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ore_PreventivateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre_Preventivate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importo_Base_Ordine_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporto_Base_Ordine_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property num_OrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_Ordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inizio_lavoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninizio_lavori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fine_lavoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfine_lavori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Strut_CreataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrut_Creata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAperta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Riferimento1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimento1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Qualifica1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifica1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Riferimento2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimento2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Qualifica2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifica2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Riferimento3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimento3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Qualifica3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifica3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Riferimento4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimento4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Qualifica4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifica4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cartella_AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCartella_Anno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosizionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosizionamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrioritàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UbicazMagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicazMag
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Commesse_BeltarenRowChanging As Commesse_BeltarenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Commesse_BeltarenRowChanged As Commesse_BeltarenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Commesse_BeltarenRowDeleting As Commesse_BeltarenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Commesse_BeltarenRowDeleted As Commesse_BeltarenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCommesse_BeltarenRow(ByVal row As Commesse_BeltarenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCommesse_BeltarenRow( _
                    ByVal Sigla_Commessa_Beltaren As String,  _
                    ByVal Sigla_Commessa_Cliente As String,  _
                    ByVal parentCLIENTIRowByFK_Commesse_Beltaren_Clienti As CLIENTIRow,  _
                    ByVal Data_Acquisizione As Date,  _
                    ByVal Tipo As Integer,  _
                    ByVal parentDIPENDENTIRowByFK_Capo_Commessa As DIPENDENTIRow,  _
                    ByVal parentDIPENDENTIRowByFK_Capo_Comm_Agg As DIPENDENTIRow,  _
                    ByVal parentDIPENDENTIRowByFK_Capo_Squadra As DIPENDENTIRow,  _
                    ByVal parentDIPENDENTIRowByFK_Capo_Squadra_Aggiunto As DIPENDENTIRow,  _
                    ByVal Ore_Preventivate As Integer,  _
                    ByVal importo_Base_Ordine_Cliente As Decimal,  _
                    ByVal num_Ordine As String,  _
                    ByVal inizio_lavori As Date,  _
                    ByVal fine_lavori As Date,  _
                    ByVal Strut_Creata As Boolean,  _
                    ByVal Aperta As Boolean,  _
                    ByVal parentSediRowByFK_Commesse_Beltaren_Sedi As SediRow,  _
                    ByVal parentContattiRowByFK_Commesse_Beltaren_Rifer_1 As ContattiRow,  _
                    ByVal parentQualificheRowByFK_Commesse_Beltaren_Qualif_1 As QualificheRow,  _
                    ByVal parentContattiRowByFK_Commesse_Beltaren_Rifer_2 As ContattiRow,  _
                    ByVal parentQualificheRowByFK_Commesse_Beltaren_Qualif_2 As QualificheRow,  _
                    ByVal parentContattiRowByFK_Commesse_Beltaren_Rifer_3 As ContattiRow,  _
                    ByVal parentQualificheRowByFK_Commesse_Beltaren_Qualif_3 As QualificheRow,  _
                    ByVal parentContattiRowByFK_Commesse_Beltaren_Rifer_4 As ContattiRow,  _
                    ByVal parentQualificheRowByFK_Commesse_Beltaren_Qualif_4 As QualificheRow,  _
                    ByVal Anno As Integer,  _
                    ByVal Cartella_Anno As Boolean,  _
                    ByVal Posizionamento As String,  _
                    ByVal Note As String,  _
                    ByVal parentPrioritàTipiRowByFK_Commesse_Beltaren_Priorità As PrioritàTipiRow,  _
                    ByVal UbicazMag As String) As Commesse_BeltarenRow
            Dim rowCommesse_BeltarenRow As Commesse_BeltarenRow = CType(Me.NewRow,Commesse_BeltarenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Sigla_Commessa_Beltaren, Sigla_Commessa_Cliente, Nothing, Data_Acquisizione, Tipo, Nothing, Nothing, Nothing, Nothing, Ore_Preventivate, importo_Base_Ordine_Cliente, num_Ordine, inizio_lavori, fine_lavori, Strut_Creata, Aperta, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Anno, Cartella_Anno, Posizionamento, Note, Nothing, UbicazMag}
            If (Not (parentCLIENTIRowByFK_Commesse_Beltaren_Clienti) Is Nothing) Then
                columnValuesArray(3) = parentCLIENTIRowByFK_Commesse_Beltaren_Clienti(0)
            End If
            If (Not (parentDIPENDENTIRowByFK_Capo_Commessa) Is Nothing) Then
                columnValuesArray(6) = parentDIPENDENTIRowByFK_Capo_Commessa(0)
            End If
            If (Not (parentDIPENDENTIRowByFK_Capo_Comm_Agg) Is Nothing) Then
                columnValuesArray(7) = parentDIPENDENTIRowByFK_Capo_Comm_Agg(0)
            End If
            If (Not (parentDIPENDENTIRowByFK_Capo_Squadra) Is Nothing) Then
                columnValuesArray(8) = parentDIPENDENTIRowByFK_Capo_Squadra(0)
            End If
            If (Not (parentDIPENDENTIRowByFK_Capo_Squadra_Aggiunto) Is Nothing) Then
                columnValuesArray(9) = parentDIPENDENTIRowByFK_Capo_Squadra_Aggiunto(0)
            End If
            If (Not (parentSediRowByFK_Commesse_Beltaren_Sedi) Is Nothing) Then
                columnValuesArray(17) = parentSediRowByFK_Commesse_Beltaren_Sedi(0)
            End If
            If (Not (parentContattiRowByFK_Commesse_Beltaren_Rifer_1) Is Nothing) Then
                columnValuesArray(18) = parentContattiRowByFK_Commesse_Beltaren_Rifer_1(0)
            End If
            If (Not (parentQualificheRowByFK_Commesse_Beltaren_Qualif_1) Is Nothing) Then
                columnValuesArray(19) = parentQualificheRowByFK_Commesse_Beltaren_Qualif_1(0)
            End If
            If (Not (parentContattiRowByFK_Commesse_Beltaren_Rifer_2) Is Nothing) Then
                columnValuesArray(20) = parentContattiRowByFK_Commesse_Beltaren_Rifer_2(0)
            End If
            If (Not (parentQualificheRowByFK_Commesse_Beltaren_Qualif_2) Is Nothing) Then
                columnValuesArray(21) = parentQualificheRowByFK_Commesse_Beltaren_Qualif_2(0)
            End If
            If (Not (parentContattiRowByFK_Commesse_Beltaren_Rifer_3) Is Nothing) Then
                columnValuesArray(22) = parentContattiRowByFK_Commesse_Beltaren_Rifer_3(0)
            End If
            If (Not (parentQualificheRowByFK_Commesse_Beltaren_Qualif_3) Is Nothing) Then
                columnValuesArray(23) = parentQualificheRowByFK_Commesse_Beltaren_Qualif_3(0)
            End If
            If (Not (parentContattiRowByFK_Commesse_Beltaren_Rifer_4) Is Nothing) Then
                columnValuesArray(24) = parentContattiRowByFK_Commesse_Beltaren_Rifer_4(0)
            End If
            If (Not (parentQualificheRowByFK_Commesse_Beltaren_Qualif_4) Is Nothing) Then
                columnValuesArray(25) = parentQualificheRowByFK_Commesse_Beltaren_Qualif_4(0)
            End If
            If (Not (parentPrioritàTipiRowByFK_Commesse_Beltaren_Priorità) Is Nothing) Then
                columnValuesArray(30) = parentPrioritàTipiRowByFK_Commesse_Beltaren_Priorità(0)
            End If
            rowCommesse_BeltarenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCommesse_BeltarenRow)
            Return rowCommesse_BeltarenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_Commessa(ByVal ID_Commessa As Integer) As Commesse_BeltarenRow
            Return CType(Me.Rows.Find(New Object() {ID_Commessa}),Commesse_BeltarenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Commesse_BeltarenDataTable = CType(MyBase.Clone,Commesse_BeltarenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Commesse_BeltarenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID_Commessa = MyBase.Columns("ID_Commessa")
            Me.columnSigla_Commessa_Beltaren = MyBase.Columns("Sigla_Commessa_Beltaren")
            Me.columnSigla_Commessa_Cliente = MyBase.Columns("Sigla_Commessa_Cliente")
            Me.columnID_CLiente = MyBase.Columns("ID_CLiente")
            Me.columnData_Acquisizione = MyBase.Columns("Data_Acquisizione")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCapo_Commessa = MyBase.Columns("Capo_Commessa")
            Me.columnCapo_Comm_Aggiunto = MyBase.Columns("Capo_Comm_Aggiunto")
            Me.columnCapo_Squadra = MyBase.Columns("Capo_Squadra")
            Me.columnCapo_Squadra_Aggiunto = MyBase.Columns("Capo_Squadra_Aggiunto")
            Me.columnOre_Preventivate = MyBase.Columns("Ore_Preventivate")
            Me.columnimporto_Base_Ordine_Cliente = MyBase.Columns("importo_Base_Ordine_Cliente")
            Me.columnnum_Ordine = MyBase.Columns("num_Ordine")
            Me.columninizio_lavori = MyBase.Columns("inizio_lavori")
            Me.columnfine_lavori = MyBase.Columns("fine_lavori")
            Me.columnStrut_Creata = MyBase.Columns("Strut_Creata")
            Me.columnAperta = MyBase.Columns("Aperta")
            Me.columnSede = MyBase.Columns("Sede")
            Me.columnRiferimento1 = MyBase.Columns("Riferimento1")
            Me.columnQualifica1 = MyBase.Columns("Qualifica1")
            Me.columnRiferimento2 = MyBase.Columns("Riferimento2")
            Me.columnQualifica2 = MyBase.Columns("Qualifica2")
            Me.columnRiferimento3 = MyBase.Columns("Riferimento3")
            Me.columnQualifica3 = MyBase.Columns("Qualifica3")
            Me.columnRiferimento4 = MyBase.Columns("Riferimento4")
            Me.columnQualifica4 = MyBase.Columns("Qualifica4")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnCartella_Anno = MyBase.Columns("Cartella_Anno")
            Me.columnPosizionamento = MyBase.Columns("Posizionamento")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnPriorità = MyBase.Columns("Priorità")
            Me.columnUbicazMag = MyBase.Columns("UbicazMag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID_Commessa = New Global.System.Data.DataColumn("ID_Commessa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Commessa)
            Me.columnSigla_Commessa_Beltaren = New Global.System.Data.DataColumn("Sigla_Commessa_Beltaren", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigla_Commessa_Beltaren)
            Me.columnSigla_Commessa_Cliente = New Global.System.Data.DataColumn("Sigla_Commessa_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigla_Commessa_Cliente)
            Me.columnID_CLiente = New Global.System.Data.DataColumn("ID_CLiente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CLiente)
            Me.columnData_Acquisizione = New Global.System.Data.DataColumn("Data_Acquisizione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Acquisizione)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCapo_Commessa = New Global.System.Data.DataColumn("Capo_Commessa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapo_Commessa)
            Me.columnCapo_Comm_Aggiunto = New Global.System.Data.DataColumn("Capo_Comm_Aggiunto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapo_Comm_Aggiunto)
            Me.columnCapo_Squadra = New Global.System.Data.DataColumn("Capo_Squadra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapo_Squadra)
            Me.columnCapo_Squadra_Aggiunto = New Global.System.Data.DataColumn("Capo_Squadra_Aggiunto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapo_Squadra_Aggiunto)
            Me.columnOre_Preventivate = New Global.System.Data.DataColumn("Ore_Preventivate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOre_Preventivate)
            Me.columnimporto_Base_Ordine_Cliente = New Global.System.Data.DataColumn("importo_Base_Ordine_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporto_Base_Ordine_Cliente)
            Me.columnnum_Ordine = New Global.System.Data.DataColumn("num_Ordine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_Ordine)
            Me.columninizio_lavori = New Global.System.Data.DataColumn("inizio_lavori", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninizio_lavori)
            Me.columnfine_lavori = New Global.System.Data.DataColumn("fine_lavori", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfine_lavori)
            Me.columnStrut_Creata = New Global.System.Data.DataColumn("Strut_Creata", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrut_Creata)
            Me.columnAperta = New Global.System.Data.DataColumn("Aperta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAperta)
            Me.columnSede = New Global.System.Data.DataColumn("Sede", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSede)
            Me.columnRiferimento1 = New Global.System.Data.DataColumn("Riferimento1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimento1)
            Me.columnQualifica1 = New Global.System.Data.DataColumn("Qualifica1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualifica1)
            Me.columnRiferimento2 = New Global.System.Data.DataColumn("Riferimento2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimento2)
            Me.columnQualifica2 = New Global.System.Data.DataColumn("Qualifica2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualifica2)
            Me.columnRiferimento3 = New Global.System.Data.DataColumn("Riferimento3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimento3)
            Me.columnQualifica3 = New Global.System.Data.DataColumn("Qualifica3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualifica3)
            Me.columnRiferimento4 = New Global.System.Data.DataColumn("Riferimento4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimento4)
            Me.columnQualifica4 = New Global.System.Data.DataColumn("Qualifica4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualifica4)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnCartella_Anno = New Global.System.Data.DataColumn("Cartella_Anno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCartella_Anno)
            Me.columnPosizionamento = New Global.System.Data.DataColumn("Posizionamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizionamento)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnPriorità = New Global.System.Data.DataColumn("Priorità", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorità)
            Me.columnUbicazMag = New Global.System.Data.DataColumn("UbicazMag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicazMag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Commessa}, true))
            Me.columnID_Commessa.AutoIncrement = true
            Me.columnID_Commessa.AutoIncrementSeed = -1
            Me.columnID_Commessa.AutoIncrementStep = -1
            Me.columnID_Commessa.AllowDBNull = false
            Me.columnID_Commessa.ReadOnly = true
            Me.columnID_Commessa.Unique = true
            Me.columnSigla_Commessa_Beltaren.AllowDBNull = false
            Me.columnSigla_Commessa_Beltaren.MaxLength = 10
            Me.columnSigla_Commessa_Cliente.AllowDBNull = false
            Me.columnSigla_Commessa_Cliente.MaxLength = 50
            Me.columnID_CLiente.AllowDBNull = false
            Me.columnCapo_Commessa.AllowDBNull = false
            Me.columnnum_Ordine.MaxLength = 30
            Me.columnSede.AllowDBNull = false
            Me.columnPosizionamento.AllowDBNull = false
            Me.columnPosizionamento.MaxLength = 2147483647
            Me.columnNote.MaxLength = 2147483647
            Me.columnUbicazMag.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCommesse_BeltarenRow() As Commesse_BeltarenRow
            Return CType(Me.NewRow,Commesse_BeltarenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Commesse_BeltarenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Commesse_BeltarenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Commesse_BeltarenRowChanged(Me, New Commesse_BeltarenRowChangeEvent(CType(e.Row,Commesse_BeltarenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Commesse_BeltarenRowChanging(Me, New Commesse_BeltarenRowChangeEvent(CType(e.Row,Commesse_BeltarenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Commesse_BeltarenRowDeleted(Me, New Commesse_BeltarenRowChangeEvent(CType(e.Row,Commesse_BeltarenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Commesse_BeltarenRowDeleting(Me, New Commesse_BeltarenRowChangeEvent(CType(e.Row,Commesse_BeltarenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCommesse_BeltarenRow(ByVal row As Commesse_BeltarenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GESTIONE_COMMESSEDataSet = New GESTIONE_COMMESSEDataSet()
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
            attribute2.FixedValue = "Commesse_BeltarenDataTable"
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
    Partial Public Class ContattiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContattiRow)
        
        Private columnID_Contatto As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnCognome As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnAzienda As Global.System.Data.DataColumn
        
        Private columnCellulare As Global.System.Data.DataColumn
        
        Private columnSiglaCT As Global.System.Data.DataColumn
        
        Private columnQualSic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contatti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattiRowChanging As ContattiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattiRowChanged As ContattiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattiRowDeleting As ContattiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattiRowDeleted As ContattiRowChangeEventHandler
        
    End Class
    
End Class
