' Checks that ComparaClienName orders client rows, Group objects and bare strings by the numeric
' value of their text or key, not alphabetically. It honours SortDirection in both directions. A
' key that cannot be read as a number makes Compare throw InvalidCastException. The tests need no
' database; each comparer is built fresh by the Comparatore helper.
Imports System.ComponentModel
Imports Elenchi2016.GESTIONE_COMMESSEDataSet
Imports Syncfusion.Data
Imports Xunit

Public Class ComparaClienNameTests

    Private Shared Function Comparatore(direzione As ListSortDirection) As ComparaClienName
        Return New ComparaClienName() With {.SortDirection = direzione}
    End Function

    Private Shared Function Gruppo(chiave As Object) As Group
        Return New Group() With {.Key = chiave}
    End Function

    <Fact>
    Public Sub Ordina_le_righe_dei_clienti_per_codice_numerico_nei_due_sensi()
        Dim ds As New Elenchi2016.GESTIONE_COMMESSEDataSet()
        ' "9" and "10" are chosen because text order puts "10" first while numeric order puts 9
        ' first. An ascending result of {nove, dieci} therefore proves numeric comparison.
        Dim nove As CLIENTIRow = ds.CLIENTI.AddCLIENTIRow("9", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim dieci As CLIENTIRow = ds.CLIENTI.AddCLIENTIRow("10", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim righe As New List(Of Object) From {dieci, nove}

        righe.Sort(Comparatore(ListSortDirection.Ascending))
        Assert.Equal(New Object() {nove, dieci}, righe)
        righe.Sort(Comparatore(ListSortDirection.Descending))
        Assert.Equal(New Object() {dieci, nove}, righe)
    End Sub

    <Fact>
    Public Sub Ordina_gruppi_e_valori_nudi_come_numeri()
        Dim crescente As ComparaClienName = Comparatore(ListSortDirection.Ascending)
        Dim decrescente As ComparaClienName = Comparatore(ListSortDirection.Descending)

        Assert.Equal(-1, crescente.Compare(Gruppo("9"), Gruppo("10")))
        Assert.Equal(1, decrescente.Compare(Gruppo("9"), Gruppo("10")))
        ' An integer key 7 and a string key "7" compare equal, so both keys are turned into the
        ' same numeric form before comparing.
        Assert.Equal(0, decrescente.Compare(Gruppo(7), Gruppo("7")))
        Assert.Equal(1, crescente.Compare("10", "9"))
        Assert.Equal(-1, decrescente.Compare("10", "9"))
        Assert.Equal(0, crescente.Compare("42", "42"))
    End Sub

    <Fact>
    Public Sub Una_chiave_non_numerica_non_si_ordina()
        ' "Acme" has no numeric reading, so the comparison fails with an exception instead of
        ' falling back to text order.
        Assert.Throws(Of InvalidCastException)(Function() Comparatore(ListSortDirection.Ascending).Compare(Gruppo("Acme"), Gruppo("10")))
    End Sub

End Class
