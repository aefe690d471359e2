'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GESTIONE_COMMESSEDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCantieri As CantieriDataTable
    
    Private tableCarat_Elenco As Carat_ElencoDataTable
    
    Private tableCarat_Modello As Carat_ModelloDataTable
    
    Private tableCLIENTI As CLIENTIDataTable
    
    Private tableCommesse_Beltaren As Commesse_BeltarenDataTable
    
    Private tableContatti As ContattiDataTable
    
    Private tableCorsiInterni As CorsiInterniDataTable
    
    Private tableCorsiInterniRel As CorsiInterniRelDataTable
    
    Private tableCosti_Standard As Costi_StandardDataTable
    
    Private tableDIPENDENTI As DIPENDENTIDataTable
    
    Private tableDitte As DitteDataTable
    
    Private tableFatFam As FatFamDataTable
    
    Private tableGantModel As GantModelDataTable
    
    Private tableGantTask As GantTaskDataTable
    
    Private tableGanttRel As GanttRelDataTable
    
    Private tablePrioritàElenchi As PrioritàElenchiDataTable
    
    Private tableQual_NonConfor As Qual_NonConforDataTable
    
    Private tableQual_Safe_Talk As Qual_Safe_TalkDataTable
    
    Private tableQualifiche As QualificheDataTable
    
    Private tableQualSafeDIp As QualSafeDIpDataTable
    
    Private tableReclami As ReclamiDataTable
    
    Private tableSedi As SediDataTable
    
    Private tableSigleCommCli As SigleCommCliDataTable
    
    Private tableStrutture_Cartelle As Strutture_CartelleDataTable
    
    Private tableSub_Commesse As Sub_CommesseDataTable
    
    Private tableTipi_Commessa As Tipi_CommessaDataTable
    
    Private tableComQualCont As ComQualContDataTable
    
    Private tableMatCode As MatCodeDataTable
    
    Private tableCertificatiTab As CertificatiTabDataTable
    
    Private tableCertTabDip As CertTabDipDataTable
    
    Private tablePrioritàTipi As PrioritàTipiDataTable
    
    Private tablePrioritàVoci As PrioritàVociDataTable
    
    Private relationFK_Carat_Elenco_Commesse_Beltaren As Global.System.Data.DataRelation
    
    Private relationFK_Capo_Comm_Agg As Global.System.Data.DataRelation
    
    Private relationFK_Capo_Commessa As Global.System.Data.DataRelation
    
    Private relationFK_Capo_Squadra As Global.System.Data.DataRelation
    
    Private relationFK_Capo_Squadra_Aggiunto As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Clienti As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Qualif_1 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Qualif_2 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Qualif_3 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Qualif_4 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Rifer_1 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Rifer_2 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Rifer_3 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Rifer_4 As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Sedi As Global.System.Data.DataRelation
    
    Private relationFK_Contatti_Ditta As Global.System.Data.DataRelation
    
    Private relationFK_CorsiInterniRel_CorsiInterni As Global.System.Data.DataRelation
    
    Private relationFK_CorsiInterniRel_CorsiInterniDip As Global.System.Data.DataRelation
    
    Private relationFK_DIPENDENTI_Cantieri As Global.System.Data.DataRelation
    
    Private relationFK_DIPENDENTI_Contatti As Global.System.Data.DataRelation
    
    Private relationFK_DIPENDENTI_DITTA As Global.System.Data.DataRelation
    
    Private relationFK_Qual_NonConfor_CapoComm As Global.System.Data.DataRelation
    
    Private relationFK_Qual_NonConfor_Cliente As Global.System.Data.DataRelation
    
    Private relationFK_Qual_NonConfor_Comm As Global.System.Data.DataRelation
    
    Private relationFK_QualSafeDIp_Dip As Global.System.Data.DataRelation
    
    Private relationFK_QualSafeDIp_QST As Global.System.Data.DataRelation
    
    Private relationFK_SigleCommCli_CommTec As Global.System.Data.DataRelation
    
    Private relationFK_ComQualCont_Commesse_Beltaren As Global.System.Data.DataRelation
    
    Private relationFK_ComQualCont_Contatti As Global.System.Data.DataRelation
    
    Private relationFK_ComQualCont_Qualifiche As Global.System.Data.DataRelation
    
    Private relationFK_MatCode_Commesse As Global.System.Data.DataRelation
    
    Private relationFK_Commesse_Beltaren_Priorità As Global.System.Data.DataRelation
    
    Private relationFK_Tipi_Commessa_Tipi_Priorità As Global.System.Data.DataRelation
    
    Private relationFK_CertTabDip_CertificatiTab As Global.System.Data.DataRelation
    
    Private relationFK_CertTabDip_Dipendenti As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Cantieri")) Is Nothing) Then
                MyBase.Tables.Add(New CantieriDataTable(ds.Tables("Cantieri")))
            End If
            If (Not (ds.Tables("Carat_Elenco")) Is Nothing) Then
                MyBase.Tables.Add(New Carat_ElencoDataTable(ds.Tables("Carat_Elenco")))
            End If
            If (Not (ds.Tables("Carat_Modello")) Is Nothing) Then
                MyBase.Tables.Add(New Carat_ModelloDataTable(ds.Tables("Carat_Modello")))
            End If
            If (Not (ds.Tables("CLIENTI")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTIDataTable(ds.Tables("CLIENTI")))
            End If
            If (Not (ds.Tables("Commesse_Beltaren")) Is Nothing) Then
                MyBase.Tables.Add(New Commesse_BeltarenDataTable(ds.Tables("Commesse_Beltaren")))
            End If
            If (Not (ds.Tables("Contatti")) Is Nothing) Then
                MyBase.Tables.Add(New ContattiDataTable(ds.Tables("Contatti")))
            End If
            If (Not (ds.Tables("CorsiInterni")) Is Nothing) Then
                MyBase.Tables.Add(New CorsiInterniDataTable(ds.Tables("CorsiInterni")))
            End If
            If (Not (ds.Tables("CorsiInterniRel")) Is Nothing) Then
                MyBase.Tables.Add(New CorsiInterniRelDataTable(ds.Tables("CorsiInterniRel")))
            End If
            If (Not (ds.Tables("Costi_Standard")) Is Nothing) Then
                MyBase.Tables.Add(New Costi_StandardDataTable(ds.Tables("Costi_Standard")))
            End If
            If (Not (ds.Tables("DIPENDENTI")) Is Nothing) Then
                MyBase.Tables.Add(New DIPENDENTIDataTable(ds.Tables("DIPENDENTI")))
            End If
            If (Not (ds.Tables("Ditte")) Is Nothing) Then
                MyBase.Tables.Add(New DitteDataTable(ds.Tables("Ditte")))
            End If
            If (Not (ds.Tables("FatFam")) Is Nothing) Then
                MyBase.Tables.Add(New FatFamDataTable(ds.Tables("FatFam")))
            End If
            If (Not (ds.Tables("GantModel")) Is Nothing) Then
                MyBase.Tables.Add(New GantModelDataTable(ds.Tables("GantModel")))
            End If
            If (Not (ds.Tables("GantTask")) Is Nothing) Then
                MyBase.Tables.Add(New GantTaskDataTable(ds.Tables("GantTask")))
            End If
            If (Not (ds.Tables("GanttRel")) Is Nothing) Then
                MyBase.Tables.Add(New GanttRelDataTable(ds.Tables("GanttRel")))
            End If
            If (Not (ds.Tables("PrioritàElenchi")) Is Nothing) Then
                MyBase.Tables.Add(New PrioritàElenchiDataTable(ds.Tables("PrioritàElenchi")))
            End If
            If (Not (ds.Tables("Qual_NonConfor")) Is Nothing) Then
                MyBase.Tables.Add(New Qual_NonConforDataTable(ds.Tables("Qual_NonConfor")))
            End If
            If (Not (ds.Tables("Qual_Safe_Talk")) Is Nothing) Then
                MyBase.Tables.Add(New Qual_Safe_TalkDataTable(ds.Tables("Qual_Safe_Talk")))
            End If
            If (Not (ds.Tables("Qualifiche")) Is Nothing) Then
                MyBase.Tables.Add(New QualificheDataTable(ds.Tables("Qualifiche")))
            End If
            If (Not (ds.Tables("QualSafeDIp")) Is Nothing) Then
                MyBase.Tables.Add(New QualSafeDIpDataTable(ds.Tables("QualSafeDIp")))
            End If
            If (Not (ds.Tables("Reclami")) Is Nothing) Then
                MyBase.Tables.Add(New ReclamiDataTable(ds.Tables("Reclami")))
            End If
            If (Not (ds.Tables("Sedi")) Is Nothing) Then
                MyBase.Tables.Add(New SediDataTable(ds.Tables("Sedi")))
            End If
            If (Not (ds.Tables("SigleCommCli")) Is Nothing) Then
                MyBase.Tables.Add(New SigleCommCliDataTable(ds.Tables("SigleCommCli")))
            End If
            If (Not (ds.Tables("Strutture_Cartelle")) Is Nothing) Then
                MyBase.Tables.Add(New Strutture_CartelleDataTable(ds.Tables("Strutture_Cartelle")))
            End If
            If (Not (ds.Tables("Sub_Commesse")) Is Nothing) Then
                MyBase.Tables.Add(New Sub_CommesseDataTable(ds.Tables("Sub_Commesse")))
            End If
            If (Not (ds.Tables("Tipi_Commessa")) Is Nothing) Then
                MyBase.Tables.Add(New Tipi_CommessaDataTable(ds.Tables("Tipi_Commessa")))
            End If
            If (Not (ds.Tables("ComQualCont")) Is Nothing) Then
                MyBase.Tables.Add(New ComQualContDataTable(ds.Tables("ComQualCont")))
            End If
            If (Not (ds.Tables("MatCode")) Is Nothing) Then
                MyBase.Tables.Add(New MatCodeDataTable(ds.Tables("MatCode")))
            End If
            If (Not (ds.Tables("CertificatiTab")) Is Nothing) Then
                MyBase.Tables.Add(New CertificatiTabDataTable(ds.Tables("CertificatiTab")))
            End If
            If (Not (ds.Tables("CertTabDip")) Is Nothing) Then
                MyBase.Tables.Add(New CertTabDipDataTable(ds.Tables("CertTabDip")))
            End If
            If (Not (ds.Tables("PrioritàTipi")) Is Nothing) Then
                MyBase.Tables.Add(New PrioritàTipiDataTable(ds.Tables("PrioritàTipi")))
            End If
            If (Not (ds.Tables("PrioritàVoci")) Is Nothing) Then
                MyBase.Tables.Add(New PrioritàVociDataTable(ds.Tables("PrioritàVoci")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cantieri() As CantieriDataTable
        Get
            Return Me.tableCantieri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carat_Elenco() As Carat_ElencoDataTable
        Get
            Return Me.tableCarat_Elenco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carat_Modello() As Carat_ModelloDataTable
        Get
            Return Me.tableCarat_Modello
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENTI() As CLIENTIDataTable
        Get
            Return Me.tableCLIENTI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Commesse_Beltaren() As Commesse_BeltarenDataTable
        Get
            Return Me.tableCommesse_Beltaren
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contatti() As ContattiDataTable
        Get
            Return Me.tableContatti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CorsiInterni() As CorsiInterniDataTable
        Get
            Return Me.tableCorsiInterni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CorsiInterniRel() As CorsiInterniRelDataTable
        Get
            Return Me.tableCorsiInterniRel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Costi_Standard() As Costi_StandardDataTable
        Get
            Return Me.tableCosti_Standard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIPENDENTI() As DIPENDENTIDataTable
        Get
            Return Me.tableDIPENDENTI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ditte() As DitteDataTable
        Get
            Return Me.tableDitte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FatFam() As FatFamDataTable
        Get
            Return Me.tableFatFam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GantModel() As GantModelDataTable
        Get
            Return Me.tableGantModel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GantTask() As GantTaskDataTable
        Get
            Return Me.tableGantTask
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GanttRel() As GanttRelDataTable
        Get
            Return Me.tableGanttRel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrioritàElenchi() As PrioritàElenchiDataTable
        Get
            Return Me.tablePrioritàElenchi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qual_NonConfor() As Qual_NonConforDataTable
        Get
            Return Me.tableQual_NonConfor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qual_Safe_Talk() As Qual_Safe_TalkDataTable
        Get
            Return Me.tableQual_Safe_Talk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qualifiche() As QualificheDataTable
        Get
            Return Me.tableQualifiche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QualSafeDIp() As QualSafeDIpDataTable
        Get
            Return Me.tableQualSafeDIp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reclami() As ReclamiDataTable
        Get
            Return Me.tableReclami
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sedi() As SediDataTable
        Get
            Return Me.tableSedi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SigleCommCli() As SigleCommCliDataTable
        Get
            Return Me.tableSigleCommCli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Strutture_Cartelle() As Strutture_CartelleDataTable
        Get
            Return Me.tableStrutture_Cartelle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sub_Commesse() As Sub_CommesseDataTable
        Get
            Return Me.tableSub_Commesse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipi_Commessa() As Tipi_CommessaDataTable
        Get
            Return Me.tableTipi_Commessa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComQualCont() As ComQualContDataTable
        Get
            Return Me.tableComQualCont
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MatCode() As MatCodeDataTable
        Get
            Return Me.tableMatCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CertificatiTab() As CertificatiTabDataTable
        Get
            Return Me.tableCertificatiTab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CertTabDip() As CertTabDipDataTable
        Get
            Return Me.tableCertTabDip
        End Get
    End Property
End Class
