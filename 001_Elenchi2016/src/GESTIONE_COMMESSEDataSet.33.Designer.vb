Option Strict Off
Option Explicit On

Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrioritàElenchiRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrioritàElenchi As PrioritàElenchiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrioritàElenchi = CType(Me.Table,PrioritàElenchiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idPRioritaElen() As Integer
            Get
                Return CType(Me(Me.tablePrioritàElenchi.idPRioritaElenColumn),Integer)
            End Get
            Set
                Me(Me.tablePrioritàElenchi.idPRioritaElenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idCommPrio() As Integer
            Get
                Return CType(Me(Me.tablePrioritàElenchi.idCommPrioColumn),Integer)
            End Get
            Set
                Me(Me.tablePrioritàElenchi.idCommPrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VocePrio() As String
            Get
                Return CType(Me(Me.tablePrioritàElenchi.VocePrioColumn),String)
            End Get
            Set
                Me(Me.tablePrioritàElenchi.VocePrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NotePrio() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrioritàElenchi.NotePrioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotePrio' in table 'PrioritàElenchi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrioritàElenchi.NotePrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloPrio() As Integer
            Get
                Return CType(Me(Me.tablePrioritàElenchi.LivelloPrioColumn),Integer)
            End Get
            Set
                Me(Me.tablePrioritàElenchi.LivelloPrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColorePrio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrioritàElenchi.ColorePrioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorePrio' in table 'PrioritàElenchi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrioritàElenchi.ColorePrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotePrioNull() As Boolean
            Return Me.IsNull(Me.tablePrioritàElenchi.NotePrioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotePrioNull()
            Me(Me.tablePrioritàElenchi.NotePrioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColorePrioNull() As Boolean
            Return Me.IsNull(Me.tablePrioritàElenchi.ColorePrioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColorePrioNull()
            Me(Me.tablePrioritàElenchi.ColorePrioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Qual_NonConforRow
        Inherits Global.System.Data.DataRow
        
        Private tableQual_NonConfor As Qual_NonConforDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQual_NonConfor = CType(Me.Table,Qual_NonConforDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_NC() As Integer
            Get
                Return CType(Me(Me.tableQual_NonConfor.id_NCColumn),Integer)
            End Get
            Set
                Me(Me.tableQual_NonConfor.id_NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo() As String
            Get
                Return CType(Me(Me.tableQual_NonConfor.TipoColumn),String)
            End Get
            Set
                Me(Me.tableQual_NonConfor.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_Comm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.id_CommColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_Comm' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.id_CommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idSito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.idSitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idSito' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.idSitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_data' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Numero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_NumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Numero' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Riferimenti() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_RiferimentiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Riferimenti' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_RiferimentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_idCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_idClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_idCliente' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_idClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Ordine() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_OrdineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Ordine' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_OrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_idFornitore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_idFornitoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_idFornitore' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_idFornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_PCQn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_PCQnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_PCQn' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_PCQnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Fase() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_FaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Fase' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_FaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Prodotto() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_ProdottoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Prodotto' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_ProdottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_DescrNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_DescrNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_DescrNC' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_DescrNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Imputazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_ImputazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Imputazione' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_ImputazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Causa() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_CausaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Causa' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_CausaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_CapCom_Prep() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_CapCom_PrepColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_CapCom_Prep' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_CapCom_PrepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_id_CapoComm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_id_CapoCommColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_id_CapoComm' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_id_CapoCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_Id_Cat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_Id_CatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_Id_Cat' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_Id_CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParA_id_Prep() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParA_id_PrepColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParA_id_Prep' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParA_id_PrepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_Azioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_AzioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_Azioni' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_AzioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_Usare() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_UsareColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_Usare' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_UsareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_Ripar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_RiparColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_Ripar' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_RiparColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_Rest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_RestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_Rest' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_RestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_Scar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_ScarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_Scar' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_ScarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_Data' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParB_DataAtt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ParB_DataAttColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParB_DataAtt' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ParB_DataAttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Ent_Appr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_Ent_ApprColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Ent_Appr' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_Ent_ApprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Ent_Comm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_Ent_CommColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Ent_Comm' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_Ent_CommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Ent_Resp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_Ent_RespColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Ent_Resp' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_Ent_RespColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
