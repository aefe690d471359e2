Partial Public Class GESTIONE_COMMESSEDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Qual_NonConforRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_CommColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Comm' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_CommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Data' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Ent_Ente_Cli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_Ent_Ente_CliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Ent_Ente_Cli' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_Ent_Ente_CliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Ent_idCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_Ent_idClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Ent_idCliente' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_Ent_idClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartC_Ent_idEnte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartC_Ent_idEnteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartC_Ent_idEnte' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartC_Ent_idEnteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Verific() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_VerificColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Verific' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_VerificColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Esit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_EsitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Esit' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_EsitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Note' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Ore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_OreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Ore' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_OreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_EurOra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_EurOraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_EurOra' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_EurOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Mater() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_MaterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Mater' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_MaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Costo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_CostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Costo' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_Chius() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_ChiusColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_Chius' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_ChiusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_CapCom_Prep() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_CapCom_PrepColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_CapCom_Prep' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_CapCom_PrepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_id_CapoComm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_id_CapoCommColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_id_CapoComm' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_id_CapoCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartD_id_Prep() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.PartD_id_PrepColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartD_id_Prep' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.PartD_id_PrepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SistGest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.SistGestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SistGest' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.SistGestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tec() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.TecColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tec' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.TecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Elc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ElcColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elc' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ElcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Elec() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.ElecColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elec' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.ElecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQual_NonConfor.annoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anno' in table 'Qual_NonConfor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQual_NonConfor.annoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIPENDENTIRow() As DIPENDENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Qual_NonConfor_CapoComm")),DIPENDENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Qual_NonConfor_CapoComm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENTIRow() As CLIENTIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Qual_NonConfor_Cliente")),CLIENTIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Qual_NonConfor_Cliente"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commesse_BeltarenRow() As Commesse_BeltarenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Qual_NonConfor_Comm")),Commesse_BeltarenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Qual_NonConfor_Comm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_CommNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.id_CommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_CommNull()
            Me(Me.tableQual_NonConfor.id_CommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidSitoNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.idSitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidSitoNull()
            Me(Me.tableQual_NonConfor.idSitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_dataNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_dataNull()
            Me(Me.tableQual_NonConfor.ParA_dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_NumeroNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_NumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_NumeroNull()
            Me(Me.tableQual_NonConfor.ParA_NumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_RiferimentiNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_RiferimentiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_RiferimentiNull()
            Me(Me.tableQual_NonConfor.ParA_RiferimentiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_idClienteNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_idClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_idClienteNull()
            Me(Me.tableQual_NonConfor.ParA_idClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_OrdineNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_OrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_OrdineNull()
            Me(Me.tableQual_NonConfor.ParA_OrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_idFornitoreNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_idFornitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_idFornitoreNull()
            Me(Me.tableQual_NonConfor.ParA_idFornitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_PCQnNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_PCQnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_PCQnNull()
            Me(Me.tableQual_NonConfor.ParA_PCQnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_FaseNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_FaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_FaseNull()
            Me(Me.tableQual_NonConfor.ParA_FaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_ProdottoNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_ProdottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_ProdottoNull()
            Me(Me.tableQual_NonConfor.ParA_ProdottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_DescrNCNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_DescrNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_DescrNCNull()
            Me(Me.tableQual_NonConfor.ParA_DescrNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_ImputazioneNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_ImputazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_ImputazioneNull()
            Me(Me.tableQual_NonConfor.ParA_ImputazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_CausaNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_CausaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_CausaNull()
            Me(Me.tableQual_NonConfor.ParA_CausaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_CapCom_PrepNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_CapCom_PrepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_CapCom_PrepNull()
            Me(Me.tableQual_NonConfor.ParA_CapCom_PrepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParA_id_CapoCommNull() As Boolean
            Return Me.IsNull(Me.tableQual_NonConfor.ParA_id_CapoCommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParA_id_CapoCommNull()
            Me(Me.tableQual_NonConfor.ParA_id_CapoCommColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
