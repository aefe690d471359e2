' Exercises the typed GESTIONE_COMMESSEDataSet purely in memory. The helpers add client rows and
' job rows, and each job row gets its own new employee and site row. The tests check generated
' keys, navigation through the client-to-job relation, lookup by primary key, and that key and
' non-null constraints reject bad data.
Imports Elenchi2016.GESTIONE_COMMESSEDataSet
Imports Xunit

Public Class DataSetTests

    Private Shared Function NuovoCliente(ds As Elenchi2016.GESTIONE_COMMESSEDataSet, ditta As String) As CLIENTIRow
        Return ds.CLIENTI.AddCLIENTIRow(ditta, "Via Roma 1", Nothing, "20100", "Milano", "MI", Nothing, Nothing, Nothing)
    End Function

    Private Shared Function NuovaCommessa(ds As Elenchi2016.GESTIONE_COMMESSEDataSet, cliente As CLIENTIRow, sigla As String) As Commesse_BeltarenRow
        ' A new employee and site are added on every call, so two jobs created here never share
        ' those parent rows.
        Dim capo As DIPENDENTIRow = ds.DIPENDENTI.AddDIPENDENTIRow("Mario", "Rossi", Nothing, Nothing, "MR", Nothing, Nothing, Nothing, Nothing, False, Nothing, False, Nothing, False, Nothing)
        Dim sede As SediRow = ds.Sedi.AddSediRow("Via Po 2", "10100", "Torino", "TO", "011 1234", "011 5678", 0, False, Nothing)
        ' Passing the CLIENTIRow itself as the parent argument links the job to that client; the
        ' test later reads the link back as ID_CLiente.
        Return ds.Commesse_Beltaren.AddCommesse_BeltarenRow(sigla, "CLI-" & sigla, cliente, #1/15/2016#, 1, capo, Nothing, Nothing, Nothing,
            100, 1500.5D, "ORD1", #2/1/2016#, #3/1/2016#, False, True, sede, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            2016, False, "A1", Nothing, Nothing, Nothing)
    End Function

    <Fact>
    Public Sub Le_righe_aggiunte_prendono_chiavi_e_seguono_le_relazioni()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Dim cliente As CLIENTIRow = NuovoCliente(ds, "Acme")
        Dim altro As CLIENTIRow = NuovoCliente(ds, "Beta")
        Dim prima As Commesse_BeltarenRow = NuovaCommessa(ds, cliente, "C001")
        Dim seconda As Commesse_BeltarenRow = NuovaCommessa(ds, cliente, "C002")

        Assert.IsType(Of CLIENTIRow)(ds.CLIENTI.Rows(0))
        ' Auto-increment keys in this dataset start at -1 and step by -1: the first client added
        ' gets -1 and the second gets -2.
        Assert.Equal(-1, cliente.ID_Ditta)
        Assert.Equal(-2, altro.ID_Ditta)
        Assert.Equal(cliente.ID_Ditta, prima.ID_CLiente)
        ' GetCommesse_BeltarenRows returns the children in insertion order, so the expected array
        ' is {prima, seconda}.
        Assert.Equal(New Commesse_BeltarenRow() {prima, seconda}, cliente.GetCommesse_BeltarenRows())
        Assert.Empty(altro.GetCommesse_BeltarenRows())
        Assert.Same(cliente, seconda.CLIENTIRow)
        Assert.Equal("Acme", ds.CLIENTI.FindByID_Ditta(cliente.ID_Ditta).Ditta)
    End Sub

    <Fact>
    Public Sub Una_chiave_doppia_e_un_campo_obbligatorio_vuoto_sono_rifiutati()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        Dim cliente As CLIENTIRow = NuovoCliente(ds, "Acme")
        Dim doppio As DataRow = ds.CLIENTI.NewRow()
        doppio("ID_Ditta") = cliente.ID_Ditta
        doppio("Ditta") = "Copia"
        ' The copied ID_Ditta clashes with the existing primary key, so Rows.Add throws
        ' ConstraintException and the row is not added.
        Assert.Throws(Of ConstraintException)(Sub() ds.CLIENTI.Rows.Add(doppio))

        Dim commessa As Commesse_BeltarenRow = NuovaCommessa(ds, cliente, "C001")
        ' Sigla_Commessa_Beltaren disallows nulls, so assigning DBNull throws at once rather than
        ' at update time.
        Assert.Throws(Of NoNullAllowedException)(Sub() commessa("Sigla_Commessa_Beltaren") = DBNull.Value)
    End Sub

End Class
