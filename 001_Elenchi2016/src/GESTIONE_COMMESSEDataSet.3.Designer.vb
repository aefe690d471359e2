Option Strict Off
Option Explicit On

Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "GESTIONE_COMMESSEDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GESTIONE_COMMESSEDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCantieri = New CantieriDataTable()
        MyBase.Tables.Add(Me.tableCantieri)
        Me.tableCarat_Elenco = New Carat_ElencoDataTable()
        MyBase.Tables.Add(Me.tableCarat_Elenco)
        Me.tableCarat_Modello = New Carat_ModelloDataTable()
        MyBase.Tables.Add(Me.tableCarat_Modello)
        Me.tableCLIENTI = New CLIENTIDataTable()
        MyBase.Tables.Add(Me.tableCLIENTI)
        Me.tableCommesse_Beltaren = New Commesse_BeltarenDataTable()
        MyBase.Tables.Add(Me.tableCommesse_Beltaren)
        Me.tableContatti = New ContattiDataTable()
        MyBase.Tables.Add(Me.tableContatti)
        Me.tableCorsiInterni = New CorsiInterniDataTable()
        MyBase.Tables.Add(Me.tableCorsiInterni)
        Me.tableCorsiInterniRel = New CorsiInterniRelDataTable()
        MyBase.Tables.Add(Me.tableCorsiInterniRel)
        Me.tableCosti_Standard = New Costi_StandardDataTable()
        MyBase.Tables.Add(Me.tableCosti_Standard)
        Me.tableDIPENDENTI = New DIPENDENTIDataTable()
        MyBase.Tables.Add(Me.tableDIPENDENTI)
        Me.tableDitte = New DitteDataTable()
        MyBase.Tables.Add(Me.tableDitte)
        Me.tableFatFam = New FatFamDataTable()
        MyBase.Tables.Add(Me.tableFatFam)
        Me.tableGantModel = New GantModelDataTable()
        MyBase.Tables.Add(Me.tableGantModel)
        Me.tableGantTask = New GantTaskDataTable()
        MyBase.Tables.Add(Me.tableGantTask)
        Me.tableGanttRel = New GanttRelDataTable()
        MyBase.Tables.Add(Me.tableGanttRel)
        Me.tablePrioritàElenchi = New PrioritàElenchiDataTable()
        MyBase.Tables.Add(Me.tablePrioritàElenchi)
        Me.tableQual_NonConfor = New Qual_NonConforDataTable()
        MyBase.Tables.Add(Me.tableQual_NonConfor)
        Me.tableQual_Safe_Talk = New Qual_Safe_TalkDataTable()
        MyBase.Tables.Add(Me.tableQual_Safe_Talk)
        Me.tableQualifiche = New QualificheDataTable()
        MyBase.Tables.Add(Me.tableQualifiche)
        Me.tableQualSafeDIp = New QualSafeDIpDataTable()
        MyBase.Tables.Add(Me.tableQualSafeDIp)
        Me.tableReclami = New ReclamiDataTable()
        MyBase.Tables.Add(Me.tableReclami)
        Me.tableSedi = New SediDataTable()
        MyBase.Tables.Add(Me.tableSedi)
        Me.tableSigleCommCli = New SigleCommCliDataTable()
        MyBase.Tables.Add(Me.tableSigleCommCli)
        Me.tableStrutture_Cartelle = New Strutture_CartelleDataTable()
        MyBase.Tables.Add(Me.tableStrutture_Cartelle)
        Me.tableSub_Commesse = New Sub_CommesseDataTable()
        MyBase.Tables.Add(Me.tableSub_Commesse)
        Me.tableTipi_Commessa = New Tipi_CommessaDataTable()
        MyBase.Tables.Add(Me.tableTipi_Commessa)
        Me.tableComQualCont = New ComQualContDataTable()
        MyBase.Tables.Add(Me.tableComQualCont)
        Me.tableMatCode = New MatCodeDataTable()
        MyBase.Tables.Add(Me.tableMatCode)
        Me.tableCertificatiTab = New CertificatiTabDataTable()
        MyBase.Tables.Add(Me.tableCertificatiTab)
        Me.tableCertTabDip = New CertTabDipDataTable()
        MyBase.Tables.Add(Me.tableCertTabDip)
        Me.tablePrioritàTipi = New PrioritàTipiDataTable()
        MyBase.Tables.Add(Me.tablePrioritàTipi)
        Me.tablePrioritàVoci = New PrioritàVociDataTable()
        MyBase.Tables.Add(Me.tablePrioritàVoci)
        Me.relationFK_Carat_Elenco_Commesse_Beltaren = New Global.System.Data.DataRelation("FK_Carat_Elenco_Commesse_Beltaren", New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.ID_CommessaColumn}, New Global.System.Data.DataColumn() {Me.tableCarat_Elenco.Id_Car_EleColumn}, false)
        Me.Relations.Add(Me.relationFK_Carat_Elenco_Commesse_Beltaren)
        Me.relationFK_Capo_Comm_Agg = New Global.System.Data.DataRelation("FK_Capo_Comm_Agg", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Capo_Comm_AggiuntoColumn}, false)
        Me.Relations.Add(Me.relationFK_Capo_Comm_Agg)
        Me.relationFK_Capo_Commessa = New Global.System.Data.DataRelation("FK_Capo_Commessa", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Capo_CommessaColumn}, false)
        Me.Relations.Add(Me.relationFK_Capo_Commessa)
        Me.relationFK_Capo_Squadra = New Global.System.Data.DataRelation("FK_Capo_Squadra", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Capo_SquadraColumn}, false)
        Me.Relations.Add(Me.relationFK_Capo_Squadra)
        Me.relationFK_Capo_Squadra_Aggiunto = New Global.System.Data.DataRelation("FK_Capo_Squadra_Aggiunto", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Capo_Squadra_AggiuntoColumn}, false)
        Me.Relations.Add(Me.relationFK_Capo_Squadra_Aggiunto)
        Me.relationFK_Commesse_Beltaren_Clienti = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Clienti", New Global.System.Data.DataColumn() {Me.tableCLIENTI.ID_DittaColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.ID_CLienteColumn}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Clienti)
        Me.relationFK_Commesse_Beltaren_Qualif_1 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Qualif_1", New Global.System.Data.DataColumn() {Me.tableQualifiche.id_QualificaColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Qualifica1Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Qualif_1)
        Me.relationFK_Commesse_Beltaren_Qualif_2 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Qualif_2", New Global.System.Data.DataColumn() {Me.tableQualifiche.id_QualificaColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Qualifica2Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Qualif_2)
        Me.relationFK_Commesse_Beltaren_Qualif_3 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Qualif_3", New Global.System.Data.DataColumn() {Me.tableQualifiche.id_QualificaColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Qualifica3Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Qualif_3)
        Me.relationFK_Commesse_Beltaren_Qualif_4 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Qualif_4", New Global.System.Data.DataColumn() {Me.tableQualifiche.id_QualificaColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Qualifica4Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Qualif_4)
        Me.relationFK_Commesse_Beltaren_Rifer_1 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Rifer_1", New Global.System.Data.DataColumn() {Me.tableContatti.ID_ContattoColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Riferimento1Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Rifer_1)
        Me.relationFK_Commesse_Beltaren_Rifer_2 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Rifer_2", New Global.System.Data.DataColumn() {Me.tableContatti.ID_ContattoColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Riferimento2Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Rifer_2)
        Me.relationFK_Commesse_Beltaren_Rifer_3 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Rifer_3", New Global.System.Data.DataColumn() {Me.tableContatti.ID_ContattoColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Riferimento3Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Rifer_3)
        Me.relationFK_Commesse_Beltaren_Rifer_4 = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Rifer_4", New Global.System.Data.DataColumn() {Me.tableContatti.ID_ContattoColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.Riferimento4Column}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Rifer_4)
        Me.relationFK_Commesse_Beltaren_Sedi = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Sedi", New Global.System.Data.DataColumn() {Me.tableSedi.ID_SedeColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.SedeColumn}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Sedi)
        Me.relationFK_Contatti_Ditta = New Global.System.Data.DataRelation("FK_Contatti_Ditta", New Global.System.Data.DataColumn() {Me.tableCLIENTI.ID_DittaColumn}, New Global.System.Data.DataColumn() {Me.tableContatti.AziendaColumn}, false)
        Me.Relations.Add(Me.relationFK_Contatti_Ditta)
        Me.relationFK_CorsiInterniRel_CorsiInterni = New Global.System.Data.DataRelation("FK_CorsiInterniRel_CorsiInterni", New Global.System.Data.DataColumn() {Me.tableCorsiInterni.idCorsoInternoColumn}, New Global.System.Data.DataColumn() {Me.tableCorsiInterniRel.idCorsIntColumn}, false)
        Me.Relations.Add(Me.relationFK_CorsiInterniRel_CorsiInterni)
        Me.relationFK_CorsiInterniRel_CorsiInterniDip = New Global.System.Data.DataRelation("FK_CorsiInterniRel_CorsiInterniDip", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableCorsiInterniRel.idDipColumn}, false)
        Me.Relations.Add(Me.relationFK_CorsiInterniRel_CorsiInterniDip)
        Me.relationFK_DIPENDENTI_Cantieri = New Global.System.Data.DataRelation("FK_DIPENDENTI_Cantieri", New Global.System.Data.DataColumn() {Me.tableCantieri.idCantColumn}, New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.idCantColumn}, false)
        Me.Relations.Add(Me.relationFK_DIPENDENTI_Cantieri)
        Me.relationFK_DIPENDENTI_Contatti = New Global.System.Data.DataRelation("FK_DIPENDENTI_Contatti", New Global.System.Data.DataColumn() {Me.tableContatti.ID_ContattoColumn}, New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.Contatto_Ext_DefaultColumn}, false)
        Me.Relations.Add(Me.relationFK_DIPENDENTI_Contatti)
        Me.relationFK_DIPENDENTI_DITTA = New Global.System.Data.DataRelation("FK_DIPENDENTI_DITTA", New Global.System.Data.DataColumn() {Me.tableDitte.ID_DittaColumn}, New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.DittaColumn}, false)
        Me.Relations.Add(Me.relationFK_DIPENDENTI_DITTA)
        Me.relationFK_Qual_NonConfor_CapoComm = New Global.System.Data.DataRelation("FK_Qual_NonConfor_CapoComm", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableQual_NonConfor.ParA_id_CapoCommColumn}, false)
        Me.Relations.Add(Me.relationFK_Qual_NonConfor_CapoComm)
        Me.relationFK_Qual_NonConfor_Cliente = New Global.System.Data.DataRelation("FK_Qual_NonConfor_Cliente", New Global.System.Data.DataColumn() {Me.tableCLIENTI.ID_DittaColumn}, New Global.System.Data.DataColumn() {Me.tableQual_NonConfor.ParA_idClienteColumn}, false)
        Me.Relations.Add(Me.relationFK_Qual_NonConfor_Cliente)
        Me.relationFK_Qual_NonConfor_Comm = New Global.System.Data.DataRelation("FK_Qual_NonConfor_Comm", New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.ID_CommessaColumn}, New Global.System.Data.DataColumn() {Me.tableQual_NonConfor.id_CommColumn}, false)
        Me.Relations.Add(Me.relationFK_Qual_NonConfor_Comm)
        Me.relationFK_QualSafeDIp_Dip = New Global.System.Data.DataRelation("FK_QualSafeDIp_Dip", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableQualSafeDIp.idDipColumn}, false)
        Me.Relations.Add(Me.relationFK_QualSafeDIp_Dip)
        Me.relationFK_QualSafeDIp_QST = New Global.System.Data.DataRelation("FK_QualSafeDIp_QST", New Global.System.Data.DataColumn() {Me.tableQual_Safe_Talk.idQS_TalkColumn}, New Global.System.Data.DataColumn() {Me.tableQualSafeDIp.idQSTColumn}, false)
        Me.Relations.Add(Me.relationFK_QualSafeDIp_QST)
        Me.relationFK_SigleCommCli_CommTec = New Global.System.Data.DataRelation("FK_SigleCommCli_CommTec", New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.ID_CommessaColumn}, New Global.System.Data.DataColumn() {Me.tableSigleCommCli.id_ComBeltarenColumn}, false)
        Me.Relations.Add(Me.relationFK_SigleCommCli_CommTec)
        Me.relationFK_ComQualCont_Commesse_Beltaren = New Global.System.Data.DataRelation("FK_ComQualCont_Commesse_Beltaren", New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.ID_CommessaColumn}, New Global.System.Data.DataColumn() {Me.tableComQualCont.idComColumn}, false)
        Me.Relations.Add(Me.relationFK_ComQualCont_Commesse_Beltaren)
        Me.relationFK_ComQualCont_Contatti = New Global.System.Data.DataRelation("FK_ComQualCont_Contatti", New Global.System.Data.DataColumn() {Me.tableContatti.ID_ContattoColumn}, New Global.System.Data.DataColumn() {Me.tableComQualCont.idContColumn}, false)
        Me.Relations.Add(Me.relationFK_ComQualCont_Contatti)
        Me.relationFK_ComQualCont_Qualifiche = New Global.System.Data.DataRelation("FK_ComQualCont_Qualifiche", New Global.System.Data.DataColumn() {Me.tableQualifiche.id_QualificaColumn}, New Global.System.Data.DataColumn() {Me.tableComQualCont.idQualColumn}, false)
        Me.Relations.Add(Me.relationFK_ComQualCont_Qualifiche)
        Me.relationFK_MatCode_Commesse = New Global.System.Data.DataRelation("FK_MatCode_Commesse", New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.ID_CommessaColumn}, New Global.System.Data.DataColumn() {Me.tableMatCode.id_ComTecColumn}, false)
        Me.Relations.Add(Me.relationFK_MatCode_Commesse)
        Me.relationFK_Commesse_Beltaren_Priorità = New Global.System.Data.DataRelation("FK_Commesse_Beltaren_Priorità", New Global.System.Data.DataColumn() {Me.tablePrioritàTipi.id_TipoPrioritaColumn}, New Global.System.Data.DataColumn() {Me.tableCommesse_Beltaren.PrioritàColumn}, false)
        Me.Relations.Add(Me.relationFK_Commesse_Beltaren_Priorità)
        Me.relationFK_Tipi_Commessa_Tipi_Priorità = New Global.System.Data.DataRelation("FK_Tipi_Commessa_Tipi_Priorità", New Global.System.Data.DataColumn() {Me.tablePrioritàTipi.id_TipoPrioritaColumn}, New Global.System.Data.DataColumn() {Me.tableTipi_Commessa.id_TipoPrioColumn}, false)
        Me.Relations.Add(Me.relationFK_Tipi_Commessa_Tipi_Priorità)
        Me.relationFK_CertTabDip_CertificatiTab = New Global.System.Data.DataRelation("FK_CertTabDip_CertificatiTab", New Global.System.Data.DataColumn() {Me.tableCertificatiTab.idCatCertColumn}, New Global.System.Data.DataColumn() {Me.tableCertTabDip.idCatCertCertColumn}, false)
        Me.Relations.Add(Me.relationFK_CertTabDip_CertificatiTab)
        Me.relationFK_CertTabDip_Dipendenti = New Global.System.Data.DataRelation("FK_CertTabDip_Dipendenti", New Global.System.Data.DataColumn() {Me.tableDIPENDENTI.ID_DipendenteColumn}, New Global.System.Data.DataColumn() {Me.tableCertTabDip.idDipenColumn}, false)
        Me.Relations.Add(Me.relationFK_CertTabDip_Dipendenti)
        
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCantieri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCarat_Elenco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCarat_Modello() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCLIENTI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCommesse_Beltaren() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContatti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCorsiInterni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCorsiInterniRel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCosti_Standard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIPENDENTI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDitte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFatFam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGantModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGantTask() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGanttRel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrioritàElenchi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQual_NonConfor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQual_Safe_Talk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQualifiche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQualSafeDIp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReclami() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSedi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSigleCommCli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStrutture_Cartelle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSub_Commesse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipi_Commessa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeComQualCont() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMatCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCertificatiTab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCertTabDip() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrioritàTipi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrioritàVoci() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GESTIONE_COMMESSEDataSet = New GESTIONE_COMMESSEDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CantieriRowChangeEventHandler(ByVal sender As Object, ByVal e As CantieriRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Carat_ElencoRowChangeEventHandler(ByVal sender As Object, ByVal e As Carat_ElencoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Carat_ModelloRowChangeEventHandler(ByVal sender As Object, ByVal e As Carat_ModelloRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CLIENTIRowChangeEventHandler(ByVal sender As Object, ByVal e As CLIENTIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Commesse_BeltarenRowChangeEventHandler(ByVal sender As Object, ByVal e As Commesse_BeltarenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ContattiRowChangeEventHandler(ByVal sender As Object, ByVal e As ContattiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CorsiInterniRowChangeEventHandler(ByVal sender As Object, ByVal e As CorsiInterniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CorsiInterniRelRowChangeEventHandler(ByVal sender As Object, ByVal e As CorsiInterniRelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Costi_StandardRowChangeEventHandler(ByVal sender As Object, ByVal e As Costi_StandardRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DIPENDENTIRowChangeEventHandler(ByVal sender As Object, ByVal e As DIPENDENTIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DitteRowChangeEventHandler(ByVal sender As Object, ByVal e As DitteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FatFamRowChangeEventHandler(ByVal sender As Object, ByVal e As FatFamRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GantModelRowChangeEventHandler(ByVal sender As Object, ByVal e As GantModelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GantTaskRowChangeEventHandler(ByVal sender As Object, ByVal e As GantTaskRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GanttRelRowChangeEventHandler(ByVal sender As Object, ByVal e As GanttRelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrioritàElenchiRowChangeEventHandler(ByVal sender As Object, ByVal e As PrioritàElenchiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qual_NonConforRowChangeEventHandler(ByVal sender As Object, ByVal e As Qual_NonConforRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qual_Safe_TalkRowChangeEventHandler(ByVal sender As Object, ByVal e As Qual_Safe_TalkRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QualificheRowChangeEventHandler(ByVal sender As Object, ByVal e As QualificheRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QualSafeDIpRowChangeEventHandler(ByVal sender As Object, ByVal e As QualSafeDIpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReclamiRowChangeEventHandler(ByVal sender As Object, ByVal e As ReclamiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SediRowChangeEventHandler(ByVal sender As Object, ByVal e As SediRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SigleCommCliRowChangeEventHandler(ByVal sender As Object, ByVal e As SigleCommCliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Strutture_CartelleRowChangeEventHandler(ByVal sender As Object, ByVal e As Strutture_CartelleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sub_CommesseRowChangeEventHandler(ByVal sender As Object, ByVal e As Sub_CommesseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Tipi_CommessaRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipi_CommessaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ComQualContRowChangeEventHandler(ByVal sender As Object, ByVal e As ComQualContRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MatCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As MatCodeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CertificatiTabRowChangeEventHandler(ByVal sender As Object, ByVal e As CertificatiTabRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CertTabDipRowChangeEventHandler(ByVal sender As Object, ByVal e As CertTabDipRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrioritàTipiRowChangeEventHandler(ByVal sender As Object, ByVal e As PrioritàTipiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrioritàVociRowChangeEventHandler(ByVal sender As Object, ByVal e As PrioritàVociRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CantieriDataTable
        Inherits Global.System.Data.TypedTableBase(Of CantieriRow)
        
        Private columnidCant As Global.System.Data.DataColumn
        
        Private columnDescr As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CantieriRowChanging As CantieriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CantieriRowChanged As CantieriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CantieriRowDeleting As CantieriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CantieriRowDeleted As CantieriRowChangeEventHandler
        
    End Class
    
End Class
