Imports Elenchi2016.GESTIONE_COMMESSEDataSet
Imports Elenchi2016.GESTIONE_COMMESSEDataSetTableAdapters
Imports Xunit

<Collection("Database")>
Public Class ClientiCommesseTests

    <Fact>
    Public Sub I_clienti_restano_nel_database()
        ProvaAdattatore(New CLIENTITableAdapter())
    End Sub

    <Fact>
    Public Sub Le_commesse_restano_nel_database()
        ProvaAdattatore(New Commesse_BeltarenTableAdapter())
    End Sub

    <Fact>
    Public Sub Una_riga_cambiata_nel_frattempo_non_si_sovrascrive()
        Dim adapter As New CLIENTITableAdapter()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Dim cliente As CLIENTIRow = ds.CLIENTI.AddCLIENTIRow("Conteso", "Via Roma 1", Nothing, "20100", "Milano", "MI", Nothing, Nothing, Nothing)
        adapter.Update(ds.CLIENTI)

        Dim altro As CLIENTIDataTable = adapter.GetData()
        altro.FindByID_Ditta(cliente.ID_Ditta).CITTA = "Bari"
        Assert.Equal(1, adapter.Update(altro))

        cliente.CITTA = "Roma"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(ds.CLIENTI))
        Assert.Equal("Bari", adapter.GetData().FindByID_Ditta(cliente.ID_Ditta).CITTA)
    End Sub

End Class
