Class MainWindow

    ''' <summary>
    ''' Reads clients and commesse from the database, shows each commessa's client through the
    ''' converter and the clients in the order of ComparaClienName.
    ''' </summary>
    Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        Dim ds As New GESTIONE_COMMESSEDataSet()
        Dim clientiAdapter As New GESTIONE_COMMESSEDataSetTableAdapters.CLIENTITableAdapter()
        clientiAdapter.Fill(ds.CLIENTI)
        Dim commesseAdapter As New GESTIONE_COMMESSEDataSetTableAdapters.Commesse_BeltarenTableAdapter()
        commesseAdapter.Fill(ds.Commesse_Beltaren)

        DirectCast(Me.Resources("ClienteConverter"), DisplayMemberConverter).DataContext = ds
        ElencoCommesse.ItemsSource = ds.Commesse_Beltaren.DefaultView

        Dim clienti As List(Of Object) = ds.CLIENTI.Cast(Of Object)().ToList()
        clienti.Sort(New ComparaClienName())
        ElencoClienti.ItemsSource = clienti
    End Sub

End Class
