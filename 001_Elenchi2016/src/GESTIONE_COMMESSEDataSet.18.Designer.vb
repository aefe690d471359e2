Option Strict Off
Option Explicit On

Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Qual_NonConforDataTable
        Inherits Global.System.Data.TypedTableBase(Of Qual_NonConforRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_NC = MyBase.Columns("id_NC")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnid_Comm = MyBase.Columns("id_Comm")
            Me.columnidSito = MyBase.Columns("idSito")
            Me.columnParA_data = MyBase.Columns("ParA_data")
            Me.columnParA_Numero = MyBase.Columns("ParA_Numero")
            Me.columnParA_Riferimenti = MyBase.Columns("ParA_Riferimenti")
            Me.columnParA_idCliente = MyBase.Columns("ParA_idCliente")
            Me.columnParA_Ordine = MyBase.Columns("ParA_Ordine")
            Me.columnParA_idFornitore = MyBase.Columns("ParA_idFornitore")
            Me.columnParA_PCQn = MyBase.Columns("ParA_PCQn")
            Me.columnParA_Fase = MyBase.Columns("ParA_Fase")
            Me.columnParA_Prodotto = MyBase.Columns("ParA_Prodotto")
            Me.columnParA_DescrNC = MyBase.Columns("ParA_DescrNC")
            Me.columnParA_Imputazione = MyBase.Columns("ParA_Imputazione")
            Me.columnParA_Causa = MyBase.Columns("ParA_Causa")
            Me.columnParA_CapCom_Prep = MyBase.Columns("ParA_CapCom_Prep")
            Me.columnParA_id_CapoComm = MyBase.Columns("ParA_id_CapoComm")
            Me.columnParA_Id_Cat = MyBase.Columns("ParA_Id_Cat")
            Me.columnParA_id_Prep = MyBase.Columns("ParA_id_Prep")
            Me.columnParB_Azioni = MyBase.Columns("ParB_Azioni")
            Me.columnParB_Usare = MyBase.Columns("ParB_Usare")
            Me.columnParB_Ripar = MyBase.Columns("ParB_Ripar")
            Me.columnParB_Rest = MyBase.Columns("ParB_Rest")
            Me.columnParB_Scar = MyBase.Columns("ParB_Scar")
            Me.columnParB_Data = MyBase.Columns("ParB_Data")
            Me.columnParB_DataAtt = MyBase.Columns("ParB_DataAtt")
            Me.columnPartC_Ent_Appr = MyBase.Columns("PartC_Ent_Appr")
            Me.columnPartC_Ent_Comm = MyBase.Columns("PartC_Ent_Comm")
            Me.columnPartC_Ent_Resp = MyBase.Columns("PartC_Ent_Resp")
            Me.columnPartC_Comm = MyBase.Columns("PartC_Comm")
            Me.columnPartC_Data = MyBase.Columns("PartC_Data")
            Me.columnPartC_Ent_Ente_Cli = MyBase.Columns("PartC_Ent_Ente_Cli")
            Me.columnPartC_Ent_idCliente = MyBase.Columns("PartC_Ent_idCliente")
            Me.columnPartC_Ent_idEnte = MyBase.Columns("PartC_Ent_idEnte")
            Me.columnPartD_Verific = MyBase.Columns("PartD_Verific")
            Me.columnPartD_Esit = MyBase.Columns("PartD_Esit")
            Me.columnPartD_Note = MyBase.Columns("PartD_Note")
            Me.columnPartD_Ore = MyBase.Columns("PartD_Ore")
            Me.columnPartD_EurOra = MyBase.Columns("PartD_EurOra")
            Me.columnPartD_Mater = MyBase.Columns("PartD_Mater")
            Me.columnPartD_Costo = MyBase.Columns("PartD_Costo")
            Me.columnPartD_Chius = MyBase.Columns("PartD_Chius")
            Me.columnPartD_CapCom_Prep = MyBase.Columns("PartD_CapCom_Prep")
            Me.columnPartD_id_CapoComm = MyBase.Columns("PartD_id_CapoComm")
            Me.columnPartD_id_Prep = MyBase.Columns("PartD_id_Prep")
            Me.columnSistGest = MyBase.Columns("SistGest")
            Me.columnTec = MyBase.Columns("Tec")
            Me.columnElc = MyBase.Columns("Elc")
            Me.columnElec = MyBase.Columns("Elec")
            Me.columnanno = MyBase.Columns("anno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_NC = New Global.System.Data.DataColumn("id_NC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_NC)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnid_Comm = New Global.System.Data.DataColumn("id_Comm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Comm)
            Me.columnidSito = New Global.System.Data.DataColumn("idSito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidSito)
            Me.columnParA_data = New Global.System.Data.DataColumn("ParA_data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_data)
            Me.columnParA_Numero = New Global.System.Data.DataColumn("ParA_Numero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Numero)
            Me.columnParA_Riferimenti = New Global.System.Data.DataColumn("ParA_Riferimenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Riferimenti)
            Me.columnParA_idCliente = New Global.System.Data.DataColumn("ParA_idCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_idCliente)
            Me.columnParA_Ordine = New Global.System.Data.DataColumn("ParA_Ordine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Ordine)
            Me.columnParA_idFornitore = New Global.System.Data.DataColumn("ParA_idFornitore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_idFornitore)
            Me.columnParA_PCQn = New Global.System.Data.DataColumn("ParA_PCQn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_PCQn)
            Me.columnParA_Fase = New Global.System.Data.DataColumn("ParA_Fase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Fase)
            Me.columnParA_Prodotto = New Global.System.Data.DataColumn("ParA_Prodotto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Prodotto)
            Me.columnParA_DescrNC = New Global.System.Data.DataColumn("ParA_DescrNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_DescrNC)
            Me.columnParA_Imputazione = New Global.System.Data.DataColumn("ParA_Imputazione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Imputazione)
            Me.columnParA_Causa = New Global.System.Data.DataColumn("ParA_Causa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Causa)
            Me.columnParA_CapCom_Prep = New Global.System.Data.DataColumn("ParA_CapCom_Prep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_CapCom_Prep)
            Me.columnParA_id_CapoComm = New Global.System.Data.DataColumn("ParA_id_CapoComm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_id_CapoComm)
            Me.columnParA_Id_Cat = New Global.System.Data.DataColumn("ParA_Id_Cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_Id_Cat)
            Me.columnParA_id_Prep = New Global.System.Data.DataColumn("ParA_id_Prep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParA_id_Prep)
            Me.columnParB_Azioni = New Global.System.Data.DataColumn("ParB_Azioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_Azioni)
            Me.columnParB_Usare = New Global.System.Data.DataColumn("ParB_Usare", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_Usare)
            Me.columnParB_Ripar = New Global.System.Data.DataColumn("ParB_Ripar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_Ripar)
            Me.columnParB_Rest = New Global.System.Data.DataColumn("ParB_Rest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_Rest)
            Me.columnParB_Scar = New Global.System.Data.DataColumn("ParB_Scar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_Scar)
            Me.columnParB_Data = New Global.System.Data.DataColumn("ParB_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_Data)
            Me.columnParB_DataAtt = New Global.System.Data.DataColumn("ParB_DataAtt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParB_DataAtt)
            Me.columnPartC_Ent_Appr = New Global.System.Data.DataColumn("PartC_Ent_Appr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Ent_Appr)
            Me.columnPartC_Ent_Comm = New Global.System.Data.DataColumn("PartC_Ent_Comm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Ent_Comm)
            Me.columnPartC_Ent_Resp = New Global.System.Data.DataColumn("PartC_Ent_Resp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Ent_Resp)
            Me.columnPartC_Comm = New Global.System.Data.DataColumn("PartC_Comm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Comm)
            Me.columnPartC_Data = New Global.System.Data.DataColumn("PartC_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Data)
            Me.columnPartC_Ent_Ente_Cli = New Global.System.Data.DataColumn("PartC_Ent_Ente_Cli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Ent_Ente_Cli)
            Me.columnPartC_Ent_idCliente = New Global.System.Data.DataColumn("PartC_Ent_idCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Ent_idCliente)
            Me.columnPartC_Ent_idEnte = New Global.System.Data.DataColumn("PartC_Ent_idEnte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartC_Ent_idEnte)
            Me.columnPartD_Verific = New Global.System.Data.DataColumn("PartD_Verific", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Verific)
            Me.columnPartD_Esit = New Global.System.Data.DataColumn("PartD_Esit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Esit)
            Me.columnPartD_Note = New Global.System.Data.DataColumn("PartD_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Note)
            Me.columnPartD_Ore = New Global.System.Data.DataColumn("PartD_Ore", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Ore)
            Me.columnPartD_EurOra = New Global.System.Data.DataColumn("PartD_EurOra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_EurOra)
            Me.columnPartD_Mater = New Global.System.Data.DataColumn("PartD_Mater", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Mater)
            Me.columnPartD_Costo = New Global.System.Data.DataColumn("PartD_Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Costo)
            Me.columnPartD_Chius = New Global.System.Data.DataColumn("PartD_Chius", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_Chius)
            Me.columnPartD_CapCom_Prep = New Global.System.Data.DataColumn("PartD_CapCom_Prep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_CapCom_Prep)
            Me.columnPartD_id_CapoComm = New Global.System.Data.DataColumn("PartD_id_CapoComm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_id_CapoComm)
            Me.columnPartD_id_Prep = New Global.System.Data.DataColumn("PartD_id_Prep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartD_id_Prep)
            Me.columnSistGest = New Global.System.Data.DataColumn("SistGest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSistGest)
            Me.columnTec = New Global.System.Data.DataColumn("Tec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTec)
            Me.columnElc = New Global.System.Data.DataColumn("Elc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElc)
            Me.columnElec = New Global.System.Data.DataColumn("Elec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElec)
            Me.columnanno = New Global.System.Data.DataColumn("anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_NC}, true))
            Me.columnid_NC.AutoIncrement = true
            Me.columnid_NC.AutoIncrementSeed = -1
            Me.columnid_NC.AutoIncrementStep = -1
            Me.columnid_NC.AllowDBNull = false
            Me.columnid_NC.ReadOnly = true
            Me.columnid_NC.Unique = true
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo.MaxLength = 3
            Me.columnParA_Riferimenti.MaxLength = 200
            Me.columnParA_Ordine.MaxLength = 50
            Me.columnParA_Fase.MaxLength = 20
            Me.columnParA_Prodotto.MaxLength = 500
            Me.columnParA_DescrNC.MaxLength = 2147483647
            Me.columnParA_Causa.MaxLength = 2147483647
            Me.columnParB_Azioni.MaxLength = 2147483647
            Me.columnPartC_Comm.MaxLength = 2147483647
            Me.columnPartD_Verific.MaxLength = 2147483647
            Me.columnPartD_Note.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQual_NonConforRow() As Qual_NonConforRow
            Return CType(Me.NewRow,Qual_NonConforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Qual_NonConforRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Qual_NonConforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Qual_NonConforRowChangedEvent) Is Nothing) Then
                RaiseEvent Qual_NonConforRowChanged(Me, New Qual_NonConforRowChangeEvent(CType(e.Row,Qual_NonConforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Qual_NonConforRowChangingEvent) Is Nothing) Then
                RaiseEvent Qual_NonConforRowChanging(Me, New Qual_NonConforRowChangeEvent(CType(e.Row,Qual_NonConforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Qual_NonConforRowDeletedEvent) Is Nothing) Then
                RaiseEvent Qual_NonConforRowDeleted(Me, New Qual_NonConforRowChangeEvent(CType(e.Row,Qual_NonConforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Qual_NonConforRowDeletingEvent) Is Nothing) Then
                RaiseEvent Qual_NonConforRowDeleting(Me, New Qual_NonConforRowChangeEvent(CType(e.Row,Qual_NonConforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQual_NonConforRow(ByVal row As Qual_NonConforRow)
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
            attribute2.FixedValue = "Qual_NonConforDataTable"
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
    Partial Public Class Qual_Safe_TalkDataTable
        Inherits Global.System.Data.TypedTableBase(Of Qual_Safe_TalkRow)
        
        Private columnidQS_Talk As Global.System.Data.DataColumn
        
        Private columnSito As Global.System.Data.DataColumn
        
        Private columnOrigine As Global.System.Data.DataColumn
        
        Private columnN_Orig As Global.System.Data.DataColumn
        
        Private columnData_Orig As Global.System.Data.DataColumn
        
        Private columnCod_Causa As Global.System.Data.DataColumn
        
        Private columnArgom As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnNum As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnFileQS As Global.System.Data.DataColumn
        
        Private columnFileOrig As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Qual_Safe_Talk"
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
        Public ReadOnly Property idQS_TalkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidQS_Talk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrigineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_OrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Orig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Data_OrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Orig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cod_CausaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Causa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArgomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArgom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileQSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileQS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileOrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileOrig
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Qual_Safe_TalkRow
            Get
                Return CType(Me.Rows(index),Qual_Safe_TalkRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Qual_Safe_TalkRowChanging As Qual_Safe_TalkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Qual_Safe_TalkRowChanged As Qual_Safe_TalkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Qual_Safe_TalkRowDeleting As Qual_Safe_TalkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Qual_Safe_TalkRowDeleted As Qual_Safe_TalkRowChangeEventHandler
        
    End Class
    
End Class
