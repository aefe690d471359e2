Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrioritàTipi() As PrioritàTipiDataTable
        Get
            Return Me.tablePrioritàTipi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrioritàVoci() As PrioritàVociDataTable
        Get
            Return Me.tablePrioritàVoci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As GESTIONE_COMMESSEDataSet = CType(MyBase.Clone,GESTIONE_COMMESSEDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCantieri = CType(MyBase.Tables("Cantieri"),CantieriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCantieri) Is Nothing) Then
                Me.tableCantieri.InitVars
            End If
        End If
        Me.tableCarat_Elenco = CType(MyBase.Tables("Carat_Elenco"),Carat_ElencoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarat_Elenco) Is Nothing) Then
                Me.tableCarat_Elenco.InitVars
            End If
        End If
        Me.tableCarat_Modello = CType(MyBase.Tables("Carat_Modello"),Carat_ModelloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarat_Modello) Is Nothing) Then
                Me.tableCarat_Modello.InitVars
            End If
        End If
        Me.tableCLIENTI = CType(MyBase.Tables("CLIENTI"),CLIENTIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTI) Is Nothing) Then
                Me.tableCLIENTI.InitVars
            End If
        End If
        Me.tableCommesse_Beltaren = CType(MyBase.Tables("Commesse_Beltaren"),Commesse_BeltarenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommesse_Beltaren) Is Nothing) Then
                Me.tableCommesse_Beltaren.InitVars
            End If
        End If
        Me.tableContatti = CType(MyBase.Tables("Contatti"),ContattiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContatti) Is Nothing) Then
                Me.tableContatti.InitVars
            End If
        End If
        Me.tableCorsiInterni = CType(MyBase.Tables("CorsiInterni"),CorsiInterniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCorsiInterni) Is Nothing) Then
                Me.tableCorsiInterni.InitVars
            End If
        End If
        Me.tableCorsiInterniRel = CType(MyBase.Tables("CorsiInterniRel"),CorsiInterniRelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCorsiInterniRel) Is Nothing) Then
                Me.tableCorsiInterniRel.InitVars
            End If
        End If
        Me.tableCosti_Standard = CType(MyBase.Tables("Costi_Standard"),Costi_StandardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCosti_Standard) Is Nothing) Then
                Me.tableCosti_Standard.InitVars
            End If
        End If
        Me.tableDIPENDENTI = CType(MyBase.Tables("DIPENDENTI"),DIPENDENTIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIPENDENTI) Is Nothing) Then
                Me.tableDIPENDENTI.InitVars
            End If
        End If
        Me.tableDitte = CType(MyBase.Tables("Ditte"),DitteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDitte) Is Nothing) Then
                Me.tableDitte.InitVars
            End If
        End If
        Me.tableFatFam = CType(MyBase.Tables("FatFam"),FatFamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatFam) Is Nothing) Then
                Me.tableFatFam.InitVars
            End If
        End If
        Me.tableGantModel = CType(MyBase.Tables("GantModel"),GantModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGantModel) Is Nothing) Then
                Me.tableGantModel.InitVars
            End If
        End If
        Me.tableGantTask = CType(MyBase.Tables("GantTask"),GantTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGantTask) Is Nothing) Then
                Me.tableGantTask.InitVars
            End If
        End If
        Me.tableGanttRel = CType(MyBase.Tables("GanttRel"),GanttRelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGanttRel) Is Nothing) Then
                Me.tableGanttRel.InitVars
            End If
        End If
        Me.tablePrioritàElenchi = CType(MyBase.Tables("PrioritàElenchi"),PrioritàElenchiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrioritàElenchi) Is Nothing) Then
                Me.tablePrioritàElenchi.InitVars
            End If
        End If
        Me.tableQual_NonConfor = CType(MyBase.Tables("Qual_NonConfor"),Qual_NonConforDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQual_NonConfor) Is Nothing) Then
                Me.tableQual_NonConfor.InitVars
            End If
        End If
        Me.tableQual_Safe_Talk = CType(MyBase.Tables("Qual_Safe_Talk"),Qual_Safe_TalkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQual_Safe_Talk) Is Nothing) Then
                Me.tableQual_Safe_Talk.InitVars
            End If
        End If
        Me.tableQualifiche = CType(MyBase.Tables("Qualifiche"),QualificheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQualifiche) Is Nothing) Then
                Me.tableQualifiche.InitVars
            End If
        End If
        Me.tableQualSafeDIp = CType(MyBase.Tables("QualSafeDIp"),QualSafeDIpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQualSafeDIp) Is Nothing) Then
                Me.tableQualSafeDIp.InitVars
            End If
        End If
        Me.tableReclami = CType(MyBase.Tables("Reclami"),ReclamiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReclami) Is Nothing) Then
                Me.tableReclami.InitVars
            End If
        End If
        Me.tableSedi = CType(MyBase.Tables("Sedi"),SediDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSedi) Is Nothing) Then
                Me.tableSedi.InitVars
            End If
        End If
        Me.tableSigleCommCli = CType(MyBase.Tables("SigleCommCli"),SigleCommCliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSigleCommCli) Is Nothing) Then
                Me.tableSigleCommCli.InitVars
            End If
        End If
        Me.tableStrutture_Cartelle = CType(MyBase.Tables("Strutture_Cartelle"),Strutture_CartelleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrutture_Cartelle) Is Nothing) Then
                Me.tableStrutture_Cartelle.InitVars
            End If
        End If
        Me.tableSub_Commesse = CType(MyBase.Tables("Sub_Commesse"),Sub_CommesseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSub_Commesse) Is Nothing) Then
                Me.tableSub_Commesse.InitVars
            End If
        End If
        Me.tableTipi_Commessa = CType(MyBase.Tables("Tipi_Commessa"),Tipi_CommessaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipi_Commessa) Is Nothing) Then
                Me.tableTipi_Commessa.InitVars
            End If
        End If
        Me.tableComQualCont = CType(MyBase.Tables("ComQualCont"),ComQualContDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComQualCont) Is Nothing) Then
                Me.tableComQualCont.InitVars
            End If
        End If
        Me.tableMatCode = CType(MyBase.Tables("MatCode"),MatCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMatCode) Is Nothing) Then
                Me.tableMatCode.InitVars
            End If
        End If
        Me.tableCertificatiTab = CType(MyBase.Tables("CertificatiTab"),CertificatiTabDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertificatiTab) Is Nothing) Then
                Me.tableCertificatiTab.InitVars
            End If
        End If
        Me.tableCertTabDip = CType(MyBase.Tables("CertTabDip"),CertTabDipDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCertTabDip) Is Nothing) Then
                Me.tableCertTabDip.InitVars
            End If
        End If
        Me.tablePrioritàTipi = CType(MyBase.Tables("PrioritàTipi"),PrioritàTipiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrioritàTipi) Is Nothing) Then
                Me.tablePrioritàTipi.InitVars
            End If
        End If
        Me.tablePrioritàVoci = CType(MyBase.Tables("PrioritàVoci"),PrioritàVociDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrioritàVoci) Is Nothing) Then
                Me.tablePrioritàVoci.InitVars
            End If
        End If
        Me.relationFK_Carat_Elenco_Commesse_Beltaren = Me.Relations("FK_Carat_Elenco_Commesse_Beltaren")
        Me.relationFK_Capo_Comm_Agg = Me.Relations("FK_Capo_Comm_Agg")
        Me.relationFK_Capo_Commessa = Me.Relations("FK_Capo_Commessa")
        Me.relationFK_Capo_Squadra = Me.Relations("FK_Capo_Squadra")
        Me.relationFK_Capo_Squadra_Aggiunto = Me.Relations("FK_Capo_Squadra_Aggiunto")
        Me.relationFK_Commesse_Beltaren_Clienti = Me.Relations("FK_Commesse_Beltaren_Clienti")
        Me.relationFK_Commesse_Beltaren_Qualif_1 = Me.Relations("FK_Commesse_Beltaren_Qualif_1")
        Me.relationFK_Commesse_Beltaren_Qualif_2 = Me.Relations("FK_Commesse_Beltaren_Qualif_2")
        Me.relationFK_Commesse_Beltaren_Qualif_3 = Me.Relations("FK_Commesse_Beltaren_Qualif_3")
        Me.relationFK_Commesse_Beltaren_Qualif_4 = Me.Relations("FK_Commesse_Beltaren_Qualif_4")
        Me.relationFK_Commesse_Beltaren_Rifer_1 = Me.Relations("FK_Commesse_Beltaren_Rifer_1")
        Me.relationFK_Commesse_Beltaren_Rifer_2 = Me.Relations("FK_Commesse_Beltaren_Rifer_2")
        Me.relationFK_Commesse_Beltaren_Rifer_3 = Me.Relations("FK_Commesse_Beltaren_Rifer_3")
        Me.relationFK_Commesse_Beltaren_Rifer_4 = Me.Relations("FK_Commesse_Beltaren_Rifer_4")
        Me.relationFK_Commesse_Beltaren_Sedi = Me.Relations("FK_Commesse_Beltaren_Sedi")
        Me.relationFK_Contatti_Ditta = Me.Relations("FK_Contatti_Ditta")
        Me.relationFK_CorsiInterniRel_CorsiInterni = Me.Relations("FK_CorsiInterniRel_CorsiInterni")
        Me.relationFK_CorsiInterniRel_CorsiInterniDip = Me.Relations("FK_CorsiInterniRel_CorsiInterniDip")
        Me.relationFK_DIPENDENTI_Cantieri = Me.Relations("FK_DIPENDENTI_Cantieri")
        Me.relationFK_DIPENDENTI_Contatti = Me.Relations("FK_DIPENDENTI_Contatti")
        Me.relationFK_DIPENDENTI_DITTA = Me.Relations("FK_DIPENDENTI_DITTA")
        Me.relationFK_Qual_NonConfor_CapoComm = Me.Relations("FK_Qual_NonConfor_CapoComm")
        Me.relationFK_Qual_NonConfor_Cliente = Me.Relations("FK_Qual_NonConfor_Cliente")
        Me.relationFK_Qual_NonConfor_Comm = Me.Relations("FK_Qual_NonConfor_Comm")
        Me.relationFK_QualSafeDIp_Dip = Me.Relations("FK_QualSafeDIp_Dip")
        Me.relationFK_QualSafeDIp_QST = Me.Relations("FK_QualSafeDIp_QST")
        Me.relationFK_SigleCommCli_CommTec = Me.Relations("FK_SigleCommCli_CommTec")
        Me.relationFK_ComQualCont_Commesse_Beltaren = Me.Relations("FK_ComQualCont_Commesse_Beltaren")
        Me.relationFK_ComQualCont_Contatti = Me.Relations("FK_ComQualCont_Contatti")
        Me.relationFK_ComQualCont_Qualifiche = Me.Relations("FK_ComQualCont_Qualifiche")
        Me.relationFK_MatCode_Commesse = Me.Relations("FK_MatCode_Commesse")
        Me.relationFK_Commesse_Beltaren_Priorità = Me.Relations("FK_Commesse_Beltaren_Priorità")
        Me.relationFK_Tipi_Commessa_Tipi_Priorità = Me.Relations("FK_Tipi_Commessa_Tipi_Priorità")
        Me.relationFK_CertTabDip_CertificatiTab = Me.Relations("FK_CertTabDip_CertificatiTab")
        Me.relationFK_CertTabDip_Dipendenti = Me.Relations("FK_CertTabDip_Dipendenti")
    End Sub
    
End Class
