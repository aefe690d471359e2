' Holds one fact per TableAdapter in the dataset. Each fact hands a newly built adapter to
' ProvaAdattatore, which does the actual checking. Through the "Database" collection, these facts
' run against the server started by DatabaseFixture. They also share a collection with any other
' class marked the same way, so xUnit does not run them in parallel with those classes.
Imports Elenchi2016.GESTIONE_COMMESSEDataSetTableAdapters
Imports Xunit

''' <summary>Each TableAdapter keeps its table in the database (see Adattatori.ProvaAdattatore).</summary>
<Collection("Database")>
Public Class TabelleTests

    ''' <summary>
    ''' Each fact is named after its adapter, so a failing test points straight at the table
    ''' concerned.
    ''' </summary>
    <Fact>
    Public Sub Carat_Elenco()
        ' A new adapter per fact means no connection or command state carries over between tests.
        ProvaAdattatore(New Carat_ElencoTableAdapter())
    End Sub

    <Fact>
    Public Sub CertTabDip()
        ProvaAdattatore(New CertTabDipTableAdapter())
    End Sub

    <Fact>
    Public Sub CertificatiTab()
        ProvaAdattatore(New CertificatiTabTableAdapter())
    End Sub

    <Fact>
    Public Sub ComQualCont()
        ProvaAdattatore(New ComQualContTableAdapter())
    End Sub

    <Fact>
    Public Sub Contatti()
        ProvaAdattatore(New ContattiTableAdapter())
    End Sub

    <Fact>
    Public Sub CorsiInterniRel()
        ProvaAdattatore(New CorsiInterniRelTableAdapter())
    End Sub

    <Fact>
    Public Sub CorsiInterni()
        ProvaAdattatore(New CorsiInterniTableAdapter())
    End Sub

    <Fact>
    Public Sub Costi_Standard()
        ProvaAdattatore(New Costi_StandardTableAdapter())
    End Sub

    ''' <summary>
    ''' The method shares its name with the DIPENDENTI table; inside the class body the adapter type
    ''' is still reached by its full TableAdapter name.
    ''' </summary>
    <Fact>
    Public Sub DIPENDENTI()
        ProvaAdattatore(New DIPENDENTITableAdapter())
    End Sub

    <Fact>
    Public Sub Ditte()
        ProvaAdattatore(New DitteTableAdapter())
    End Sub

    <Fact>
    Public Sub FatFam()
        ProvaAdattatore(New FatFamTableAdapter())
    End Sub

    <Fact>
    Public Sub GanttRel()
        ProvaAdattatore(New GanttRelTableAdapter())
    End Sub

    <Fact>
    Public Sub MatCode()
        ProvaAdattatore(New MatCodeTableAdapter())
    End Sub

    ''' <summary>
    ''' Names with accented letters match the adapter class names exactly.
    ''' </summary>
    <Fact>
    Public Sub PrioritàElenchi()
        ProvaAdattatore(New PrioritàElenchiTableAdapter())
    End Sub

    <Fact>
    Public Sub PrioritàVoci()
        ProvaAdattatore(New PrioritàVociTableAdapter())
    End Sub

    <Fact>
    Public Sub Qual_NonConfor()
        ProvaAdattatore(New Qual_NonConforTableAdapter())
    End Sub

    <Fact>
    Public Sub Qual_Safe_Talk()
        ProvaAdattatore(New Qual_Safe_TalkTableAdapter())
    End Sub

    <Fact>
    Public Sub Reclami()
        ProvaAdattatore(New ReclamiTableAdapter())
    End Sub

    <Fact>
    Public Sub Sedi()
        ProvaAdattatore(New SediTableAdapter())
    End Sub

    <Fact>
    Public Sub SigleCommCli()
        ProvaAdattatore(New SigleCommCliTableAdapter())
    End Sub

    <Fact>
    Public Sub Strutture_Cartelle()
        ProvaAdattatore(New Strutture_CartelleTableAdapter())
    End Sub

    <Fact>
    Public Sub Sub_Commesse()
        ProvaAdattatore(New Sub_CommesseTableAdapter())
    End Sub

    <Fact>
    Public Sub Tipi_Commessa()
        ' A table added to the dataset needs a matching fact here, following the same one-line
        ' pattern.
        ProvaAdattatore(New Tipi_CommessaTableAdapter())
    End Sub

End Class
