Option Strict Off
Option Explicit On

Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLIENTIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetQual_NonConforRows() As Qual_NonConforRow()
            If (Me.Table.ChildRelations("FK_Qual_NonConfor_Cliente") Is Nothing) Then
                Return New Qual_NonConforRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Qual_NonConfor_Cliente")),Qual_NonConforRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Commesse_BeltarenRow
        Inherits Global.System.Data.DataRow
        
        Private tableCommesse_Beltaren As Commesse_BeltarenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCommesse_Beltaren = CType(Me.Table,Commesse_BeltarenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Commessa() As Integer
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.ID_CommessaColumn),Integer)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.ID_CommessaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sigla_Commessa_Beltaren() As String
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.Sigla_Commessa_BeltarenColumn),String)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Sigla_Commessa_BeltarenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sigla_Commessa_Cliente() As String
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.Sigla_Commessa_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Sigla_Commessa_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_CLiente() As Integer
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.ID_CLienteColumn),Integer)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.ID_CLienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data_Acquisizione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Data_AcquisizioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Acquisizione' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Data_AcquisizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capo_Commessa() As Integer
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.Capo_CommessaColumn),Integer)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Capo_CommessaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capo_Comm_Aggiunto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Capo_Comm_AggiuntoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Capo_Comm_Aggiunto' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Capo_Comm_AggiuntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capo_Squadra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Capo_SquadraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Capo_Squadra' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Capo_SquadraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capo_Squadra_Aggiunto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Capo_Squadra_AggiuntoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Capo_Squadra_Aggiunto' in table 'Commesse_Beltaren' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Capo_Squadra_AggiuntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ore_Preventivate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Ore_PreventivateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ore_Preventivate' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Ore_PreventivateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importo_Base_Ordine_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.importo_Base_Ordine_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importo_Base_Ordine_Cliente' in table 'Commesse_Beltaren' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.importo_Base_Ordine_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_Ordine() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.num_OrdineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'num_Ordine' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.num_OrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inizio_lavori() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.inizio_lavoriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inizio_lavori' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.inizio_lavoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fine_lavori() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.fine_lavoriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fine_lavori' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.fine_lavoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Strut_Creata() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Strut_CreataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strut_Creata' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Strut_CreataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aperta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.ApertaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aperta' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.ApertaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sede() As Integer
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.SedeColumn),Integer)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.SedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riferimento1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Riferimento1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riferimento1' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Riferimento1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qualifica1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Qualifica1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qualifica1' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Qualifica1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riferimento2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Riferimento2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riferimento2' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Riferimento2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qualifica2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Qualifica2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qualifica2' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Qualifica2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riferimento3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Riferimento3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riferimento3' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Riferimento3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qualifica3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Qualifica3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qualifica3' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Qualifica3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riferimento4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Riferimento4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riferimento4' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Riferimento4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qualifica4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Qualifica4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qualifica4' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Qualifica4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.AnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anno' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cartella_Anno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.Cartella_AnnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cartella_Anno' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.Cartella_AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Posizionamento() As String
            Get
                Return CType(Me(Me.tableCommesse_Beltaren.PosizionamentoColumn),String)
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.PosizionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priorità() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.PrioritàColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priorità' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.PrioritàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UbicazMag() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommesse_Beltaren.UbicazMagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UbicazMag' in table 'Commesse_Beltaren' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommesse_Beltaren.UbicazMagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIPENDENTIRowByFK_Capo_Comm_Agg() As DIPENDENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Capo_Comm_Agg")),DIPENDENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Capo_Comm_Agg"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIPENDENTIRowByFK_Capo_Commessa() As DIPENDENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Capo_Commessa")),DIPENDENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Capo_Commessa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIPENDENTIRowByFK_Capo_Squadra() As DIPENDENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Capo_Squadra")),DIPENDENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Capo_Squadra"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIPENDENTIRowByFK_Capo_Squadra_Aggiunto() As DIPENDENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Capo_Squadra_Aggiunto")),DIPENDENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Capo_Squadra_Aggiunto"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENTIRow() As CLIENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Commesse_Beltaren_Clienti")),CLIENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Commesse_Beltaren_Clienti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualificheRowByFK_Commesse_Beltaren_Qualif_1() As QualificheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Commesse_Beltaren_Qualif_1")),QualificheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Commesse_Beltaren_Qualif_1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QualificheRowByFK_Commesse_Beltaren_Qualif_2() As QualificheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Commesse_Beltaren_Qualif_2")),QualificheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Commesse_Beltaren_Qualif_2"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ContattiRow
        Inherits Global.System.Data.DataRow
        
        Private tableContatti As ContattiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContatti = CType(Me.Table,ContattiDataTable)
        End Sub
    End Class
    
End Class
