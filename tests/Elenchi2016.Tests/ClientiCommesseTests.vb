Imports Elenchi2016.GESTIONE_COMMESSEDataSet
Imports Elenchi2016.GESTIONE_COMMESSEDataSetTableAdapters
Imports Xunit

<Collection("Database")>
Public Class ClientiCommesseTests

    Private Shared Function NuovoCliente(tabella As CLIENTIDataTable, ditta As String) As CLIENTIRow
        Return tabella.AddCLIENTIRow(ditta, "Via Roma 1", Nothing, "20100", "Milano", "MI", "02 1234", Nothing, Nothing)
    End Function

    <Fact>
    Public Sub I_clienti_restano_nel_database()
        Dim adapter As New CLIENTITableAdapter()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Dim tenuto As CLIENTIRow = NuovoCliente(ds.CLIENTI, "Tenuto")
        Dim cambiato As CLIENTIRow = NuovoCliente(ds.CLIENTI, "Cambiato")
        Dim tolto As CLIENTIRow = NuovoCliente(ds.CLIENTI, "Tolto")
        Assert.Equal(3, adapter.Update(ds.CLIENTI))
        Assert.True(tenuto.ID_Ditta > 0)
        Dim idTolto As Integer = tolto.ID_Ditta

        cambiato.CITTA = "Torino"
        cambiato.SetCAPNull()
        tolto.Delete()
        Assert.Equal(2, adapter.Update(ds.CLIENTI))

        Dim letti As CLIENTIDataTable = adapter.GetData()
        Assert.Equal("Milano", letti.FindByID_Ditta(tenuto.ID_Ditta).CITTA)
        Assert.Equal("Torino", letti.FindByID_Ditta(cambiato.ID_Ditta).CITTA)
        Assert.True(letti.FindByID_Ditta(cambiato.ID_Ditta).IsCAPNull())
        Assert.Null(letti.FindByID_Ditta(idTolto))
        Dim riempito As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Assert.Equal(letti.Count, adapter.Fill(riempito.CLIENTI))
        Assert.Equal("Tenuto", riempito.CLIENTI.FindByID_Ditta(tenuto.ID_Ditta).Ditta)
    End Sub

    <Fact>
    Public Sub Le_commesse_restano_nel_database()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Dim cliente As CLIENTIRow = NuovoCliente(ds.CLIENTI, "Committente")
        Call New CLIENTITableAdapter().Update(ds.CLIENTI)
        Dim adapter As New Commesse_BeltarenTableAdapter()
        Dim tenuta As Commesse_BeltarenRow = NuovaCommessa(ds, cliente, "T1")
        Dim cambiata As Commesse_BeltarenRow = NuovaCommessa(ds, cliente, "C1")
        Dim tolta As Commesse_BeltarenRow = NuovaCommessa(ds, cliente, "D1")
        Assert.Equal(3, adapter.Update(ds.Commesse_Beltaren))
        Dim idTolta As Integer = tolta.ID_Commessa

        cambiata.importo_Base_Ordine_Cliente = 2750.25D
        cambiata.fine_lavori = #12/31/2016#
        cambiata.Aperta = False
        cambiata.Note = "Chiusa"
        tolta.Delete()
        Assert.Equal(2, adapter.Update(ds.Commesse_Beltaren))

        Dim lette As Commesse_BeltarenDataTable = adapter.GetData()
        Dim letta As Commesse_BeltarenRow = lette.FindByID_Commessa(cambiata.ID_Commessa)
        Assert.Equal(2750.25D, letta.importo_Base_Ordine_Cliente)
        Assert.Equal(#12/31/2016#, letta.fine_lavori)
        Assert.False(letta.Aperta)
        Assert.Equal("Chiusa", letta.Note)
        Assert.Equal(cliente.ID_Ditta, lette.FindByID_Commessa(tenuta.ID_Commessa).ID_CLiente)
        Assert.Null(lette.FindByID_Commessa(idTolta))
        Dim riempito As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Assert.Equal(lette.Count, adapter.Fill(riempito.Commesse_Beltaren))
        Assert.Equal("T1", riempito.Commesse_Beltaren.FindByID_Commessa(tenuta.ID_Commessa).Sigla_Commessa_Beltaren)
    End Sub

    <Fact>
    Public Sub Una_riga_cambiata_nel_frattempo_non_si_sovrascrive()
        Dim adapter As New CLIENTITableAdapter()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Dim cliente As CLIENTIRow = NuovoCliente(ds.CLIENTI, "Conteso")
        adapter.Update(ds.CLIENTI)

        Dim altro As CLIENTIDataTable = adapter.GetData()
        altro.FindByID_Ditta(cliente.ID_Ditta).CITTA = "Bari"
        Assert.Equal(1, adapter.Update(altro))

        cliente.CITTA = "Roma"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(ds.CLIENTI))
        Assert.Equal("Bari", adapter.GetData().FindByID_Ditta(cliente.ID_Ditta).CITTA)
    End Sub

    Private Shared Function NuovaCommessa(ds As Elenchi2016.GESTIONE_COMMESSEDataSet, cliente As CLIENTIRow, sigla As String) As Commesse_BeltarenRow
        Dim riga As Commesse_BeltarenRow = ds.Commesse_Beltaren.NewCommesse_BeltarenRow()
        riga.Sigla_Commessa_Beltaren = sigla
        riga.Sigla_Commessa_Cliente = "CLI-" & sigla
        riga.ID_CLiente = cliente.ID_Ditta
        riga.Data_Acquisizione = #1/15/2016#
        riga.Capo_Commessa = 1
        riga.importo_Base_Ordine_Cliente = 1500.5D
        riga.inizio_lavori = #2/1/2016#
        riga.Strut_Creata = False
        riga.Aperta = True
        riga.Sede = 1
        riga.Anno = 2016
        riga.Cartella_Anno = False
        riga.Posizionamento = "A1"
        ds.Commesse_Beltaren.AddCommesse_BeltarenRow(riga)
        Return riga
    End Function

End Class
