Imports System.Reflection
Imports Xunit

''' <summary>
''' Runs one TableAdapter of the program against the database: rows added, changed and deleted
''' through Update(table) and read back by Fill and GetData; then its direct Insert, Update and
''' Delete, each called with the values that its parameters name (Original_X: the stored value).
''' </summary>
Friend Module Adattatori

    Friend Sub ProvaAdattatore(adapter As Object)
        Dim tabella As DataTable = adapter.GetData()
        Dim chiave As String = tabella.Columns.Cast(Of DataColumn)().First(Function(c) c.AutoIncrement).ColumnName
        Dim modifica As Boolean = adapter.GetType().GetMethod("Delete") IsNot Nothing

        Dim attesa As Dictionary(Of String, Object) = Valori(tabella, 1, False)
        Dim tenuta As DataRow = Aggiungi(tabella, attesa)
        Dim tolta As DataRow = Aggiungi(tabella, attesa)
        Assert.Equal(2, CInt(adapter.Update(tabella)))
        Dim chiaveTolta As Object = tolta(chiave)
        If modifica Then
            attesa = Valori(tabella, 2, True)
            For Each valore In attesa
                tenuta(valore.Key) = valore.Value
            Next
            tolta.Delete()
            Assert.Equal(2, CInt(adapter.Update(tabella)))
        End If

        Dim letta As DataTable = adapter.GetData()
        Dim riempita As DataTable = tabella.Clone()
        Assert.Equal(letta.Rows.Count, CInt(adapter.Fill(riempita)))
        For Each t As DataTable In {letta, riempita}
            If modifica Then
                Confronta(Riga(t, chiave, tenuta(chiave)), attesa)
                Assert.Null(Riga(t, chiave, chiaveTolta))
            Else
                Assert.Equal(2, t.Rows.Cast(Of DataRow)().Count(Function(r) attesa.All(Function(v) Uguale(r(v.Key), v.Value))))
            End If
        Next

        Dim nuova As Dictionary(Of String, Object) = Valori(tabella, 3, False)
        Assert.Equal(1, Chiama(adapter, "Insert", nuova, Nothing))
        Dim salvata As DataRow = CType(adapter.GetData(), DataTable).Rows.Cast(Of DataRow)().
            Single(Function(r) Riga(letta, chiave, r(chiave)) Is Nothing)
        Confronta(salvata, nuova)
        If Not modifica Then Return

        For Each cambiata In {Valori(tabella, 4, True), Valori(tabella, 5, False)}
            cambiata(chiave) = salvata(chiave)
            Assert.Equal(1, Chiama(adapter, "Update", cambiata, salvata))
            salvata = Riga(adapter.GetData(), chiave, salvata(chiave))
            Confronta(salvata, cambiata)
        Next
        Assert.Equal(1, Chiama(adapter, "Delete", Nothing, salvata))
        Assert.Equal(1, Chiama(adapter, "Delete", Nothing, Riga(letta, chiave, tenuta(chiave))))
        Dim rimasta As DataTable = adapter.GetData()
        Assert.Null(Riga(rimasta, chiave, salvata(chiave)))
        Assert.Null(Riga(rimasta, chiave, tenuta(chiave)))
    End Sub

    ''' <summary>A value for each column that the database does not fill in; with nulli, null where the column allows it.</summary>
    Private Function Valori(tabella As DataTable, variante As Integer, nulli As Boolean) As Dictionary(Of String, Object)
        Dim risultato As New Dictionary(Of String, Object)
        For Each colonna As DataColumn In tabella.Columns
            If colonna.AutoIncrement Then Continue For
            Dim valore As Object
            If nulli AndAlso colonna.AllowDBNull Then
                valore = DBNull.Value
            ElseIf colonna.DataType Is GetType(String) Then
                Dim testo As String = variante & colonna.ColumnName
                valore = If(colonna.MaxLength > 0 AndAlso testo.Length > colonna.MaxLength, testo.Substring(0, colonna.MaxLength), testo)
            ElseIf colonna.DataType Is GetType(Boolean) Then
                valore = (variante Mod 2 = 1)
            ElseIf colonna.DataType Is GetType(Date) Then
                valore = New Date(2016, variante, 10 + variante)
            ElseIf colonna.DataType Is GetType(Byte()) Then
                valore = New Byte() {CByte(variante), 2, 3}
            Else
                valore = Convert.ChangeType(100 * variante + colonna.Ordinal, colonna.DataType)
            End If
            risultato(colonna.ColumnName) = valore
        Next
        Return risultato
    End Function

    Private Function Aggiungi(tabella As DataTable, valori As Dictionary(Of String, Object)) As DataRow
        Dim riga As DataRow = tabella.NewRow()
        For Each valore In valori
            riga(valore.Key) = valore.Value
        Next
        tabella.Rows.Add(riga)
        Return riga
    End Function

    Private Function Riga(tabella As DataTable, chiave As String, valore As Object) As DataRow
        Return tabella.Rows.Cast(Of DataRow)().SingleOrDefault(Function(r) r(chiave).Equals(valore))
    End Function

    Private Sub Confronta(riga As DataRow, valori As Dictionary(Of String, Object))
        For Each valore In valori
            Assert.True(Uguale(riga(valore.Key), valore.Value), valore.Key & ": " & riga(valore.Key).ToString() & " <> " & valore.Value.ToString())
        Next
    End Sub

    Private Function Uguale(a As Object, b As Object) As Boolean
        If TypeOf a Is Byte() AndAlso TypeOf b Is Byte() Then Return DirectCast(a, Byte()).SequenceEqual(DirectCast(b, Byte()))
        Return a.Equals(b)
    End Function

    ''' <summary>Calls the fullest overload of the named method; each parameter takes the column of its name.</summary>
    Private Function Chiama(adapter As Object, nome As String, nuovi As Dictionary(Of String, Object), salvata As DataRow) As Integer
        Dim metodo As MethodInfo = adapter.GetType().GetMethods().Where(Function(m) m.Name = nome).
            OrderByDescending(Function(m) m.GetParameters().Length).First()
        Dim argomenti As Object() = metodo.GetParameters().Select(
            Function(p) If(p.Name.StartsWith("Original_"), salvata(p.Name.Substring(9)), nuovi(p.Name))).
            Select(Function(v) If(v Is DBNull.Value, Nothing, v)).ToArray()
        Return CInt(metodo.Invoke(adapter, argomenti))
    End Function

End Module
